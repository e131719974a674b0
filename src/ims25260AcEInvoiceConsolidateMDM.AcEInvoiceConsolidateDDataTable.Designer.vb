Partial Public Class ims25260AcEInvoiceConsolidateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceConsolidateDRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceConsolidateDRowDeleting As AcEInvoiceConsolidateDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceConsolidateDRowDeleted As AcEInvoiceConsolidateDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEInvoiceConsolidateDRow(ByVal row As AcEInvoiceConsolidateDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceConsolidateDRow(ByVal AcEInvoiceConsolidateDID As String, ByVal AcEInvoiceConsolidateMID As String, ByVal ItemNo As Integer, ByVal YearMonthID As Integer, ByVal AcCompanyID As String, ByVal AcLocationID As String, ByVal DocumentSource As String, ByVal DocumentType As String, ByVal DocumentDate As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcEInvoiceItemClassificationID As String, ByVal EInvoiceItemDescription As String, ByVal EInvoiceItemUnitPrice As Decimal, ByVal AcEInvoiceItemTaxTypeID As String, ByVal EInvoiceItemTaxRate As Decimal, ByVal EInvoiceItemTaxAmount As Decimal, ByVal EInvoiceItemTaxExemptionDetails As String, ByVal EInvoiceItemAmountExemptedFromTax As Decimal, ByVal EInvoiceItemSubTotal As Decimal, ByVal EInvoiceItemTotalExcludingTax As Decimal, ByVal EInvoiceItemQuantity As Decimal, ByVal EInvoiceItemMeasurement As String, ByVal EInvoiceItemDiscountRate As Decimal, ByVal EInvoiceItemDiscountAmount As Decimal, ByVal EInvoiceItemFeeChargeRate As Decimal, ByVal EInvoiceItemFeeChargeAmount As Decimal, ByVal EInvoiceItemProductTariffCode As String, ByVal AcEInvoiceItemOriginCountryID As String, ByVal AcEInvoiceItemClassificationDesc As String, ByVal AcEInvoiceItemTaxTypeDesc As String, ByVal AcLocationDesc As String) As AcEInvoiceConsolidateDRow
            Dim rowAcEInvoiceConsolidateDRow As AcEInvoiceConsolidateDRow = CType(Me.NewRow,AcEInvoiceConsolidateDRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceConsolidateDID, AcEInvoiceConsolidateMID, ItemNo, YearMonthID, AcCompanyID, AcLocationID, DocumentSource, DocumentType, DocumentDate, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcEInvoiceItemClassificationID, EInvoiceItemDescription, EInvoiceItemUnitPrice, AcEInvoiceItemTaxTypeID, EInvoiceItemTaxRate, EInvoiceItemTaxAmount, EInvoiceItemTaxExemptionDetails, EInvoiceItemAmountExemptedFromTax, EInvoiceItemSubTotal, EInvoiceItemTotalExcludingTax, EInvoiceItemQuantity, EInvoiceItemMeasurement, EInvoiceItemDiscountRate, EInvoiceItemDiscountAmount, EInvoiceItemFeeChargeRate, EInvoiceItemFeeChargeAmount, EInvoiceItemProductTariffCode, AcEInvoiceItemOriginCountryID, AcEInvoiceItemClassificationDesc, AcEInvoiceItemTaxTypeDesc, AcLocationDesc}
            rowAcEInvoiceConsolidateDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcEInvoiceConsolidateDRow)
            Return rowAcEInvoiceConsolidateDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceConsolidateDID(ByVal AcEInvoiceConsolidateDID As String) As AcEInvoiceConsolidateDRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceConsolidateDID}),AcEInvoiceConsolidateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceConsolidateDDataTable = CType(MyBase.Clone,AcEInvoiceConsolidateDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceConsolidateDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceConsolidateDID = MyBase.Columns("AcEInvoiceConsolidateDID")
            Me.columnAcEInvoiceConsolidateMID = MyBase.Columns("AcEInvoiceConsolidateMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentSource = MyBase.Columns("DocumentSource")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcEInvoiceItemClassificationID = MyBase.Columns("AcEInvoiceItemClassificationID")
            Me.columnEInvoiceItemDescription = MyBase.Columns("EInvoiceItemDescription")
            Me.columnEInvoiceItemUnitPrice = MyBase.Columns("EInvoiceItemUnitPrice")
            Me.columnAcEInvoiceItemTaxTypeID = MyBase.Columns("AcEInvoiceItemTaxTypeID")
            Me.columnEInvoiceItemTaxRate = MyBase.Columns("EInvoiceItemTaxRate")
            Me.columnEInvoiceItemTaxAmount = MyBase.Columns("EInvoiceItemTaxAmount")
            Me.columnEInvoiceItemTaxExemptionDetails = MyBase.Columns("EInvoiceItemTaxExemptionDetails")
            Me.columnEInvoiceItemAmountExemptedFromTax = MyBase.Columns("EInvoiceItemAmountExemptedFromTax")
            Me.columnEInvoiceItemSubTotal = MyBase.Columns("EInvoiceItemSubTotal")
            Me.columnEInvoiceItemTotalExcludingTax = MyBase.Columns("EInvoiceItemTotalExcludingTax")
            Me.columnEInvoiceItemQuantity = MyBase.Columns("EInvoiceItemQuantity")
            Me.columnEInvoiceItemMeasurement = MyBase.Columns("EInvoiceItemMeasurement")
            Me.columnEInvoiceItemDiscountRate = MyBase.Columns("EInvoiceItemDiscountRate")
            Me.columnEInvoiceItemDiscountAmount = MyBase.Columns("EInvoiceItemDiscountAmount")
            Me.columnEInvoiceItemFeeChargeRate = MyBase.Columns("EInvoiceItemFeeChargeRate")
            Me.columnEInvoiceItemFeeChargeAmount = MyBase.Columns("EInvoiceItemFeeChargeAmount")
            Me.columnEInvoiceItemProductTariffCode = MyBase.Columns("EInvoiceItemProductTariffCode")
            Me.columnAcEInvoiceItemOriginCountryID = MyBase.Columns("AcEInvoiceItemOriginCountryID")
            Me.columnAcEInvoiceItemClassificationDesc = MyBase.Columns("AcEInvoiceItemClassificationDesc")
            Me.columnAcEInvoiceItemTaxTypeDesc = MyBase.Columns("AcEInvoiceItemTaxTypeDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEInvoiceConsolidateDID = New Global.System.Data.DataColumn("AcEInvoiceConsolidateDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceConsolidateDID)
            Me.columnAcEInvoiceConsolidateMID = New Global.System.Data.DataColumn("AcEInvoiceConsolidateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceConsolidateMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnYearMonthID = New Global.System.Data.DataColumn("YearMonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMonthID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentSource = New Global.System.Data.DataColumn("DocumentSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentSource)
            Me.columnDocumentType = New Global.System.Data.DataColumn("DocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentType)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcEInvoiceItemClassificationID = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationID)
            Me.columnEInvoiceItemDescription = New Global.System.Data.DataColumn("EInvoiceItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemDescription)
            Me.columnEInvoiceItemUnitPrice = New Global.System.Data.DataColumn("EInvoiceItemUnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemUnitPrice)
            Me.columnAcEInvoiceItemTaxTypeID = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID)
            Me.columnEInvoiceItemTaxRate = New Global.System.Data.DataColumn("EInvoiceItemTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTaxRate)
            Me.columnEInvoiceItemTaxAmount = New Global.System.Data.DataColumn("EInvoiceItemTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTaxAmount)
            Me.columnEInvoiceItemTaxExemptionDetails = New Global.System.Data.DataColumn("EInvoiceItemTaxExemptionDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTaxExemptionDetails)
            Me.columnEInvoiceItemAmountExemptedFromTax = New Global.System.Data.DataColumn("EInvoiceItemAmountExemptedFromTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemAmountExemptedFromTax)
            Me.columnEInvoiceItemSubTotal = New Global.System.Data.DataColumn("EInvoiceItemSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemSubTotal)
            Me.columnEInvoiceItemTotalExcludingTax = New Global.System.Data.DataColumn("EInvoiceItemTotalExcludingTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTotalExcludingTax)
            Me.columnEInvoiceItemQuantity = New Global.System.Data.DataColumn("EInvoiceItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemQuantity)
            Me.columnEInvoiceItemMeasurement = New Global.System.Data.DataColumn("EInvoiceItemMeasurement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemMeasurement)
            Me.columnEInvoiceItemDiscountRate = New Global.System.Data.DataColumn("EInvoiceItemDiscountRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemDiscountRate)
            Me.columnEInvoiceItemDiscountAmount = New Global.System.Data.DataColumn("EInvoiceItemDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemDiscountAmount)
            Me.columnEInvoiceItemFeeChargeRate = New Global.System.Data.DataColumn("EInvoiceItemFeeChargeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemFeeChargeRate)
            Me.columnEInvoiceItemFeeChargeAmount = New Global.System.Data.DataColumn("EInvoiceItemFeeChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemFeeChargeAmount)
            Me.columnEInvoiceItemProductTariffCode = New Global.System.Data.DataColumn("EInvoiceItemProductTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemProductTariffCode)
            Me.columnAcEInvoiceItemOriginCountryID = New Global.System.Data.DataColumn("AcEInvoiceItemOriginCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemOriginCountryID)
            Me.columnAcEInvoiceItemClassificationDesc = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationDesc)
            Me.columnAcEInvoiceItemTaxTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEInvoiceConsolidateD", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceConsolidateDID}, true))
            Me.columnAcEInvoiceConsolidateDID.AllowDBNull = false
            Me.columnAcEInvoiceConsolidateDID.Unique = true
            Me.columnAcEInvoiceConsolidateDID.Caption = "Record ID"
            Me.columnAcEInvoiceConsolidateDID.MaxLength = 40
            Me.columnAcEInvoiceConsolidateMID.AllowDBNull = false
            Me.columnAcEInvoiceConsolidateMID.Caption = "Consolidated Invoice Number"
            Me.columnAcEInvoiceConsolidateMID.MaxLength = 50
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnYearMonthID.AllowDBNull = false
            Me.columnYearMonthID.Caption = "Year Month ID"
            Me.columnYearMonthID.DefaultValue = CType(0,Integer)
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentSource.AllowDBNull = false
            Me.columnDocumentSource.Caption = "Document Source"
            Me.columnDocumentSource.MaxLength = 20
            Me.columnDocumentType.AllowDBNull = false
            Me.columnDocumentType.Caption = "Document Type"
            Me.columnDocumentType.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            Me.columnAcEInvoiceItemClassificationID.Caption = "Item Classification ID (F28) (E-Invoice)"
            Me.columnAcEInvoiceItemClassificationID.MaxLength = 20
            Me.columnEInvoiceItemDescription.AllowDBNull = false
            Me.columnEInvoiceItemDescription.Caption = "Item Description (F29) (E-Invoice)"
            Me.columnEInvoiceItemDescription.DefaultValue = CType("",String)
            Me.columnEInvoiceItemDescription.MaxLength = 300
            Me.columnEInvoiceItemUnitPrice.AllowDBNull = false
            Me.columnEInvoiceItemUnitPrice.Caption = "Item Unit Price (F30) (E-Invoice)"
            Me.columnEInvoiceItemUnitPrice.DefaultValue = CType(0,Decimal)
            Me.columnAcEInvoiceItemTaxTypeID.Caption = "Item Tax Type ID (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeID.MaxLength = 20
            Me.columnEInvoiceItemTaxRate.AllowDBNull = false
            Me.columnEInvoiceItemTaxRate.Caption = "Item Tax Rate (F32) (E-Invoice)"
            Me.columnEInvoiceItemTaxRate.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemTaxAmount.AllowDBNull = false
            Me.columnEInvoiceItemTaxAmount.Caption = "Item Tax Amount (F33) (E-Invoice)"
            Me.columnEInvoiceItemTaxAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemTaxExemptionDetails.Caption = "Item Tax Exemption Details (F34) (E-Invoice)"
            Me.columnEInvoiceItemTaxExemptionDetails.MaxLength = 300
            Me.columnEInvoiceItemAmountExemptedFromTax.AllowDBNull = false
            Me.columnEInvoiceItemAmountExemptedFromTax.Caption = "Item Amount Exempted From Tax (F35) (E-Invoice)"
            Me.columnEInvoiceItemAmountExemptedFromTax.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemSubTotal.AllowDBNull = false
            Me.columnEInvoiceItemSubTotal.Caption = "Item Sub Total (F36) (E-Invoice)"
            Me.columnEInvoiceItemSubTotal.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemTotalExcludingTax.AllowDBNull = false
            Me.columnEInvoiceItemTotalExcludingTax.Caption = "Item Total Excluding Tax (F37) (E-Invoice)"
            Me.columnEInvoiceItemTotalExcludingTax.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemQuantity.AllowDBNull = false
            Me.columnEInvoiceItemQuantity.Caption = "Item Quantity (F43) (E-Invoice)"
            Me.columnEInvoiceItemQuantity.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemMeasurement.Caption = "Item Measurement (F44) (E-Invoice)"
            Me.columnEInvoiceItemMeasurement.MaxLength = 5
            Me.columnEInvoiceItemDiscountRate.AllowDBNull = false
            Me.columnEInvoiceItemDiscountRate.Caption = "Item Discount Rate (F45) (E-Invoice)"
            Me.columnEInvoiceItemDiscountRate.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemDiscountAmount.AllowDBNull = false
            Me.columnEInvoiceItemDiscountAmount.Caption = "Item Discount Amount (F46) (E-Invoice)"
            Me.columnEInvoiceItemDiscountAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemFeeChargeRate.AllowDBNull = false
            Me.columnEInvoiceItemFeeChargeRate.Caption = "Item Fee/Charge Rate (F47) (E-Invoice)"
            Me.columnEInvoiceItemFeeChargeRate.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemFeeChargeAmount.AllowDBNull = false
            Me.columnEInvoiceItemFeeChargeAmount.Caption = "Item Fee/Charge Amount (F48) (E-Invoice)"
            Me.columnEInvoiceItemFeeChargeAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceItemProductTariffCode.Caption = "Item Product Tariff Code (Appx 2-C F1) (E-Invoice)"
            Me.columnEInvoiceItemProductTariffCode.MaxLength = 20
            Me.columnAcEInvoiceItemOriginCountryID.Caption = "Item Origin Country ID (Appx 2-C F5: Origin Country ID)"
            Me.columnAcEInvoiceItemOriginCountryID.MaxLength = 20
            Me.columnAcEInvoiceItemClassificationDesc.Caption = "Item Classification Description (F28) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc.Caption = "Item Tax Type Description (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEInvoiceConsolidateDRow() As AcEInvoiceConsolidateDRow
            Return CType(Me.NewRow,AcEInvoiceConsolidateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEInvoiceConsolidateDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEInvoiceConsolidateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceConsolidateDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceConsolidateDRowChanged(Me, New AcEInvoiceConsolidateDRowChangeEvent(CType(e.Row,AcEInvoiceConsolidateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceConsolidateDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceConsolidateDRowChanging(Me, New AcEInvoiceConsolidateDRowChangeEvent(CType(e.Row,AcEInvoiceConsolidateDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

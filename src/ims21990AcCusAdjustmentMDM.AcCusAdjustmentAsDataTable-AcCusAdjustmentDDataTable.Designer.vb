Option Strict Off
Option Explicit On

Partial Public Class ims21990AcCusAdjustmentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusAdjustmentAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusAdjustmentAsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusAdjustmentAsID = New Global.System.Data.DataColumn("AcCusAdjustmentAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusAdjustmentAsID)
            Me.columnAcCusAdjustmentMID = New Global.System.Data.DataColumn("AcCusAdjustmentMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusAdjustmentMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchDocumentDate = New Global.System.Data.DataColumn("MatchDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentDate)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnItemAmount = New Global.System.Data.DataColumn("ItemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAmount)
            Me.columnItemAppliedAmount = New Global.System.Data.DataColumn("ItemAppliedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAppliedAmount)
            Me.columnItemBalanceAmount = New Global.System.Data.DataColumn("ItemBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemBalanceAmount)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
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
            Me.columnTermDays = New Global.System.Data.DataColumn("TermDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDays)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnItemCurrencyAmount = New Global.System.Data.DataColumn("ItemCurrencyAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyAmount)
            Me.columnItemCurrencyAppliedAmount = New Global.System.Data.DataColumn("ItemCurrencyAppliedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyAppliedAmount)
            Me.columnItemCurrencyBalanceAmount = New Global.System.Data.DataColumn("ItemCurrencyBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyBalanceAmount)
            Me.columnItemExchangeGainAmount = New Global.System.Data.DataColumn("ItemExchangeGainAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemExchangeGainAmount)
            Me.columnItemExchangeLossAmount = New Global.System.Data.DataColumn("ItemExchangeLossAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemExchangeLossAmount)
            Me.columnItemExchangeGainLossAmount = New Global.System.Data.DataColumn("ItemExchangeGainLossAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemExchangeGainLossAmount)
            Me.columnAcTaxIDRealizedGainLoss = New Global.System.Data.DataColumn("AcTaxIDRealizedGainLoss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDRealizedGainLoss)
            Me.columnMatchDocumentCurrencyRate = New Global.System.Data.DataColumn("MatchDocumentCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentCurrencyRate)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnMatchDocumentAcLocationID = New Global.System.Data.DataColumn("MatchDocumentAcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentAcLocationID)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
            Me.columnTotalItemAppliedAmountOnPDC = New Global.System.Data.DataColumn("TotalItemAppliedAmountOnPDC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItemAppliedAmountOnPDC)
            Me.columnTotalItemCurrencyAppliedAmountOnPDC = New Global.System.Data.DataColumn("TotalItemCurrencyAppliedAmountOnPDC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItemCurrencyAppliedAmountOnPDC)
            Me.columnMatchDocumentAcLocationDesc = New Global.System.Data.DataColumn("MatchDocumentAcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentAcLocationDesc)
            Me.columnOverdue = New Global.System.Data.DataColumn("Overdue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusAdjustmentAs", New Global.System.Data.DataColumn() {Me.columnAcCusAdjustmentAsID}, true))
            Me.columnAcCusAdjustmentAsID.AllowDBNull = false
            Me.columnAcCusAdjustmentAsID.Unique = true
            Me.columnAcCusAdjustmentAsID.Caption = "Record ID"
            Me.columnAcCusAdjustmentAsID.MaxLength = 40
            Me.columnAcCusAdjustmentMID.AllowDBNull = false
            Me.columnAcCusAdjustmentMID.Caption = "Document Number"
            Me.columnAcCusAdjustmentMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnMatchType.AllowDBNull = false
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.AllowDBNull = false
            Me.columnMatchDocumentNo.Caption = "Match Document Number"
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchDocumentDate.AllowDBNull = false
            Me.columnMatchDocumentDate.Caption = "Match Document Date"
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnItemAmount.AllowDBNull = false
            Me.columnItemAmount.Caption = "Original Amount (Local)"
            Me.columnItemAppliedAmount.AllowDBNull = false
            Me.columnItemAppliedAmount.Caption = "Applied Amount (Local)"
            Me.columnItemBalanceAmount.AllowDBNull = false
            Me.columnItemBalanceAmount.Caption = "Balance Amount (Local)"
            Me.columnItemRemark1.Caption = "Item Remark 1"
            Me.columnItemRemark1.MaxLength = 100
            Me.columnItemRemark2.Caption = "Item Remark 2"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnTermDays.AllowDBNull = false
            Me.columnTermDays.Caption = "Term Days"
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemCurrencyAmount.AllowDBNull = false
            Me.columnItemCurrencyAmount.Caption = "Original Amount"
            Me.columnItemCurrencyAppliedAmount.AllowDBNull = false
            Me.columnItemCurrencyAppliedAmount.Caption = "Applied Amount"
            Me.columnItemCurrencyBalanceAmount.AllowDBNull = false
            Me.columnItemCurrencyBalanceAmount.Caption = "Balance Amount"
            Me.columnItemExchangeGainAmount.AllowDBNull = false
            Me.columnItemExchangeGainAmount.Caption = "Realised Gain Amount"
            Me.columnItemExchangeLossAmount.AllowDBNull = false
            Me.columnItemExchangeLossAmount.Caption = "Realised Loss Amount"
            Me.columnItemExchangeGainLossAmount.AllowDBNull = false
            Me.columnItemExchangeGainLossAmount.Caption = "Realised Gain/Loss Amount"
            Me.columnAcTaxIDRealizedGainLoss.Caption = "GST Code (Realized Gain/Loss)"
            Me.columnMatchDocumentCurrencyRate.Caption = "Currency Rate (Match Document)"
            Me.columnMatchDocumentCurrencyRate.DefaultValue = Global.System.Decimal.Parse("1", Global.System.Globalization.CultureInfo.InvariantCulture)
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnMatchDocumentAcLocationID.Caption = "Match Location ID"
            Me.columnMatchDocumentAcLocationID.MaxLength = 20
            Me.columnTotalItemAppliedAmountOnPDC.Caption = "PDC Applied Amount (Local)"
            Me.columnTotalItemCurrencyAppliedAmountOnPDC.Caption = "PDC Applied Amount"
            Me.columnMatchDocumentAcLocationDesc.Caption = "Match Location Description"
            Me.columnMatchDocumentAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusAdjustmentAsRow() As AcCusAdjustmentAsRow
            Return CType(Me.NewRow,AcCusAdjustmentAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusAdjustmentAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusAdjustmentAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusAdjustmentAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentAsRowChanged(Me, New AcCusAdjustmentAsRowChangeEvent(CType(e.Row,AcCusAdjustmentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusAdjustmentAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentAsRowChanging(Me, New AcCusAdjustmentAsRowChangeEvent(CType(e.Row,AcCusAdjustmentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusAdjustmentAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentAsRowDeleted(Me, New AcCusAdjustmentAsRowChangeEvent(CType(e.Row,AcCusAdjustmentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusAdjustmentAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentAsRowDeleting(Me, New AcCusAdjustmentAsRowChangeEvent(CType(e.Row,AcCusAdjustmentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusAdjustmentAsRow(ByVal row As AcCusAdjustmentAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21990AcCusAdjustmentMDM = New ims21990AcCusAdjustmentMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCusAdjustmentAsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcCusAdjustmentDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusAdjustmentDRow)
        
        Private columnAcCusAdjustmentDID As Global.System.Data.DataColumn
        
        Private columnAcCusAdjustmentMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnItemUnitPrice As Global.System.Data.DataColumn
        
        Private columnItemQuantity As Global.System.Data.DataColumn
        
        Private columnItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnItemDiscountType As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmount As Global.System.Data.DataColumn
        
        Private columnItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnItemCurrencyRate As Global.System.Data.DataColumn
        
        Private columnItemLocalGrossTotal As Global.System.Data.DataColumn
        
        Private columnItemLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalTotalPrice As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnItemRemark2 As Global.System.Data.DataColumn
        
        Private columnItemRemark3 As Global.System.Data.DataColumn
        
        Private columnMatchIsActive As Global.System.Data.DataColumn
        
        Private columnMatchType As Global.System.Data.DataColumn
        
        Private columnMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnMatchItemNo As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcTaxID As Global.System.Data.DataColumn
        
        Private columnItemIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnItemIsCapitalGoods As Global.System.Data.DataColumn
        
        Private columnItemGSTPercent As Global.System.Data.DataColumn
        
        Private columnItemUnitPriceInput As Global.System.Data.DataColumn
        
        Private columnItemUnitPriceWithGST As Global.System.Data.DataColumn
        
        Private columnItemUnitPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnItemLocalGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemLocalDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnItemLocalDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemLocalTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnItemLocalTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoItem As Global.System.Data.DataColumn
        
        Private columnAccountNoGST As Global.System.Data.DataColumn
        
        Private columnAccountDescItem As Global.System.Data.DataColumn
        
        Private columnAccountDescGST As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnAcTariffID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationID As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemDescription As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemUnitPrice As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTaxRate As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTaxAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTaxExemptionDetails As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemAmountExemptedFromTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemSubTotal As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTotalExcludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemQuantity As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemMeasurement As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemDiscountRate As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemDiscountAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemFeeChargeRate As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemFeeChargeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemProductTariffCode As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemOriginCountryID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemUnitTypeDesc As Global.System.Data.DataColumn
        
        Private columnItemRemarkDate1 As Global.System.Data.DataColumn
        
        Private columnItemRemarkDate2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCusAdjustmentD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusAdjustmentDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusAdjustmentDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusAdjustmentMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusAdjustmentMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemUnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemGrossTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountAmount
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentDRowChanging As AcCusAdjustmentDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentDRowChanged As AcCusAdjustmentDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentDRowDeleting As AcCusAdjustmentDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentDRowDeleted As AcCusAdjustmentDRowChangeEventHandler
        
    End Class
    
End Class

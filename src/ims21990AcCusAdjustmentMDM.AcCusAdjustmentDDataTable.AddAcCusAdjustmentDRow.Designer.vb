Partial Public Class ims21990AcCusAdjustmentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusAdjustmentDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusAdjustmentDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusAdjustmentDRow(ByVal row As AcCusAdjustmentDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusAdjustmentDRow( _
                    ByVal AcCusAdjustmentDID As String,  _
                    ByVal AcCusAdjustmentMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal ItemUnitPrice As Decimal,  _
                    ByVal ItemQuantity As Decimal,  _
                    ByVal ItemGrossTotal As Decimal,  _
                    ByVal ItemDiscountType As String,  _
                    ByVal ItemDiscountAmount As Decimal,  _
                    ByVal ItemTotalPrice As Decimal,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemLocalGrossTotal As Decimal,  _
                    ByVal ItemLocalDiscountAmount As Decimal,  _
                    ByVal ItemLocalTotalPrice As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcTaxID As String,  _
                    ByVal ItemIsGSTInclusive As String,  _
                    ByVal ItemIsCapitalGoods As String,  _
                    ByVal ItemGSTPercent As Decimal,  _
                    ByVal ItemUnitPriceInput As Decimal,  _
                    ByVal ItemUnitPriceWithGST As Decimal,  _
                    ByVal ItemUnitPriceWithoutGST As Decimal,  _
                    ByVal ItemGrossTotalWithGST As Decimal,  _
                    ByVal ItemGrossTotalWithoutGST As Decimal,  _
                    ByVal ItemDiscountAmountWithGST As Decimal,  _
                    ByVal ItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemTotalPriceWithGST As Decimal,  _
                    ByVal ItemTotalPriceWithoutGST As Decimal,  _
                    ByVal ItemGSTAmount As Decimal,  _
                    ByVal ItemLocalGSTAmount As Decimal,  _
                    ByVal ItemLocalGrossTotalWithGST As Decimal,  _
                    ByVal ItemLocalGrossTotalWithoutGST As Decimal,  _
                    ByVal ItemLocalDiscountAmountWithGST As Decimal,  _
                    ByVal ItemLocalDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithoutGST As Decimal,  _
                    ByVal AccountNoItem As String,  _
                    ByVal AccountNoGST As String,  _
                    ByVal AccountDescItem As String,  _
                    ByVal AccountDescGST As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal TaxType As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal AcEInvoiceItemClassificationID As String,  _
                    ByVal EInvoiceItemDescription As String,  _
                    ByVal EInvoiceItemUnitPrice As Decimal,  _
                    ByVal AcEInvoiceItemTaxTypeID As String,  _
                    ByVal EInvoiceItemTaxRate As Decimal,  _
                    ByVal EInvoiceItemTaxAmount As Decimal,  _
                    ByVal EInvoiceItemTaxExemptionDetails As String,  _
                    ByVal EInvoiceItemAmountExemptedFromTax As Decimal,  _
                    ByVal EInvoiceItemSubTotal As Decimal,  _
                    ByVal EInvoiceItemTotalExcludingTax As Decimal,  _
                    ByVal EInvoiceItemQuantity As Decimal,  _
                    ByVal EInvoiceItemMeasurement As String,  _
                    ByVal EInvoiceItemDiscountRate As Decimal,  _
                    ByVal EInvoiceItemDiscountAmount As Decimal,  _
                    ByVal EInvoiceItemFeeChargeRate As Decimal,  _
                    ByVal EInvoiceItemFeeChargeAmount As Decimal,  _
                    ByVal EInvoiceItemProductTariffCode As String,  _
                    ByVal AcEInvoiceItemOriginCountryID As String,  _
                    ByVal AcEInvoiceItemClassificationDesc As String,  _
                    ByVal AcEInvoiceItemTaxTypeDesc As String,  _
                    ByVal AcEInvoiceItemUnitTypeDesc As String,  _
                    ByVal ItemRemarkDate1 As Date,  _
                    ByVal ItemRemarkDate2 As Date) As AcCusAdjustmentDRow
            Dim rowAcCusAdjustmentDRow As AcCusAdjustmentDRow = CType(Me.NewRow,AcCusAdjustmentDRow)
            Dim columnValuesArray() As Object = New Object() {AcCusAdjustmentDID, AcCusAdjustmentMID, ItemNo, ItemDisplaySeq, AcCompanyID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTotalPrice, ItemCurrencyRate, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTotalPrice, ItemRemark1, ItemRemark2, ItemRemark3, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, TaxType, AcTariffID, AcEInvoiceItemClassificationID, EInvoiceItemDescription, EInvoiceItemUnitPrice, AcEInvoiceItemTaxTypeID, EInvoiceItemTaxRate, EInvoiceItemTaxAmount, EInvoiceItemTaxExemptionDetails, EInvoiceItemAmountExemptedFromTax, EInvoiceItemSubTotal, EInvoiceItemTotalExcludingTax, EInvoiceItemQuantity, EInvoiceItemMeasurement, EInvoiceItemDiscountRate, EInvoiceItemDiscountAmount, EInvoiceItemFeeChargeRate, EInvoiceItemFeeChargeAmount, EInvoiceItemProductTariffCode, AcEInvoiceItemOriginCountryID, AcEInvoiceItemClassificationDesc, AcEInvoiceItemTaxTypeDesc, AcEInvoiceItemUnitTypeDesc, ItemRemarkDate1, ItemRemarkDate2}
            rowAcCusAdjustmentDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusAdjustmentDRow)
            Return rowAcCusAdjustmentDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusAdjustmentDID(ByVal AcCusAdjustmentDID As String) As AcCusAdjustmentDRow
            Return CType(Me.Rows.Find(New Object() {AcCusAdjustmentDID}),AcCusAdjustmentDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusAdjustmentDDataTable = CType(MyBase.Clone,AcCusAdjustmentDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusAdjustmentDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusAdjustmentDID = MyBase.Columns("AcCusAdjustmentDID")
            Me.columnAcCusAdjustmentMID = MyBase.Columns("AcCusAdjustmentMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnItemUnitPrice = MyBase.Columns("ItemUnitPrice")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnItemGrossTotal = MyBase.Columns("ItemGrossTotal")
            Me.columnItemDiscountType = MyBase.Columns("ItemDiscountType")
            Me.columnItemDiscountAmount = MyBase.Columns("ItemDiscountAmount")
            Me.columnItemTotalPrice = MyBase.Columns("ItemTotalPrice")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemLocalGrossTotal = MyBase.Columns("ItemLocalGrossTotal")
            Me.columnItemLocalDiscountAmount = MyBase.Columns("ItemLocalDiscountAmount")
            Me.columnItemLocalTotalPrice = MyBase.Columns("ItemLocalTotalPrice")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnItemIsGSTInclusive = MyBase.Columns("ItemIsGSTInclusive")
            Me.columnItemIsCapitalGoods = MyBase.Columns("ItemIsCapitalGoods")
            Me.columnItemGSTPercent = MyBase.Columns("ItemGSTPercent")
            Me.columnItemUnitPriceInput = MyBase.Columns("ItemUnitPriceInput")
            Me.columnItemUnitPriceWithGST = MyBase.Columns("ItemUnitPriceWithGST")
            Me.columnItemUnitPriceWithoutGST = MyBase.Columns("ItemUnitPriceWithoutGST")
            Me.columnItemGrossTotalWithGST = MyBase.Columns("ItemGrossTotalWithGST")
            Me.columnItemGrossTotalWithoutGST = MyBase.Columns("ItemGrossTotalWithoutGST")
            Me.columnItemDiscountAmountWithGST = MyBase.Columns("ItemDiscountAmountWithGST")
            Me.columnItemDiscountAmountWithoutGST = MyBase.Columns("ItemDiscountAmountWithoutGST")
            Me.columnItemTotalPriceWithGST = MyBase.Columns("ItemTotalPriceWithGST")
            Me.columnItemTotalPriceWithoutGST = MyBase.Columns("ItemTotalPriceWithoutGST")
            Me.columnItemGSTAmount = MyBase.Columns("ItemGSTAmount")
            Me.columnItemLocalGSTAmount = MyBase.Columns("ItemLocalGSTAmount")
            Me.columnItemLocalGrossTotalWithGST = MyBase.Columns("ItemLocalGrossTotalWithGST")
            Me.columnItemLocalGrossTotalWithoutGST = MyBase.Columns("ItemLocalGrossTotalWithoutGST")
            Me.columnItemLocalDiscountAmountWithGST = MyBase.Columns("ItemLocalDiscountAmountWithGST")
            Me.columnItemLocalDiscountAmountWithoutGST = MyBase.Columns("ItemLocalDiscountAmountWithoutGST")
            Me.columnItemLocalTotalPriceWithGST = MyBase.Columns("ItemLocalTotalPriceWithGST")
            Me.columnItemLocalTotalPriceWithoutGST = MyBase.Columns("ItemLocalTotalPriceWithoutGST")
            Me.columnAccountNoItem = MyBase.Columns("AccountNoItem")
            Me.columnAccountNoGST = MyBase.Columns("AccountNoGST")
            Me.columnAccountDescItem = MyBase.Columns("AccountDescItem")
            Me.columnAccountDescGST = MyBase.Columns("AccountDescGST")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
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
            Me.columnAcEInvoiceItemUnitTypeDesc = MyBase.Columns("AcEInvoiceItemUnitTypeDesc")
            Me.columnItemRemarkDate1 = MyBase.Columns("ItemRemarkDate1")
            Me.columnItemRemarkDate2 = MyBase.Columns("ItemRemarkDate2")
        End Sub
        
    End Class
    
End Class

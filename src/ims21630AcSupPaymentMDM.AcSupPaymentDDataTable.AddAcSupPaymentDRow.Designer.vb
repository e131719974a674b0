Option Strict Off
Option Explicit On

Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPaymentDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPaymentDRow(ByVal row As AcSupPaymentDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPaymentDRow( _
                    ByVal AcSupPaymentDID As String,  _
                    ByVal AcSupPaymentMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchDocumentDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemAppliedDiscountAmount As Decimal,  _
                    ByVal ItemAppliedAmount As Decimal,  _
                    ByVal ItemBalanceAmount As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal TermDays As Integer,  _
                    ByVal AcCompanyID As String,  _
                    ByVal ItemUnitPrice As Decimal,  _
                    ByVal ItemQuantity As Decimal,  _
                    ByVal ItemGrossTotal As Decimal,  _
                    ByVal ItemDiscountType As String,  _
                    ByVal ItemDiscountAmount As Decimal,  _
                    ByVal ItemTaxInput As String,  _
                    ByVal ItemTaxAmount As Decimal,  _
                    ByVal ItemTotalPrice As Decimal,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemCurrencyRatePayment As Decimal,  _
                    ByVal ItemLocalGrossTotal As Decimal,  _
                    ByVal ItemLocalDiscountAmount As Decimal,  _
                    ByVal ItemLocalTaxAmount As Decimal,  _
                    ByVal ItemLocalTotalPrice As Decimal,  _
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
                    ByVal AcLocationID As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsBadDebtRelief As String,  _
                    ByVal IsSelfRecipient As String,  _
                    ByVal AcTaxIDSelfRecipient As String,  _
                    ByVal AccountNoSelfRecipientGST As String,  _
                    ByVal AccountDescSelfRecipientGST As String,  _
                    ByVal PDCAmount As Decimal,  _
                    ByVal ItemGSTAdjustmentAmount As Decimal,  _
                    ByVal ItemGSTSystemAmount As Decimal,  _
                    ByVal ItemLocalGSTAdjustmentAmount As Decimal,  _
                    ByVal ItemLocalGSTSystemAmount As Decimal,  _
                    ByVal AccountNoDeferredGST As String,  _
                    ByVal AccountDescDeferredGST As String,  _
                    ByVal MatchReferenceNumber As String,  _
                    ByVal GSTBusinessName As String,  _
                    ByVal GSTBusinessRegistrationNo As String,  _
                    ByVal GSTBussinessGSTRegistrationNo As String,  _
                    ByVal GSTImportDeclarationNo As String,  _
                    ByVal GSTCountry As String,  _
                    ByVal GSTBillNumber As String,  _
                    ByVal GSTBillDate As Date,  _
                    ByVal ItemCurrencyAmount As Decimal,  _
                    ByVal ItemCurrencyAppliedDiscountAmount As Decimal,  _
                    ByVal ItemCurrencyAppliedAmount As Decimal,  _
                    ByVal ItemCurrencyBalanceAmount As Decimal,  _
                    ByVal ItemExchangeGainAmount As Decimal,  _
                    ByVal ItemExchangeLossAmount As Decimal,  _
                    ByVal ItemExchangeGainLossAmount As Decimal,  _
                    ByVal PDCCurrencyAmount As Decimal,  _
                    ByVal AcTaxIDRealizedGainLoss As String,  _
                    ByVal MatchDocumentCurrencyRate As Decimal,  _
                    ByVal IsDirectGST As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal TaxType As String,  _
                    ByVal MatchDocumentAcLocationID As String,  _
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
                    ByVal MatchDocumentAcLocationDesc As String,  _
                    ByVal Overdue As Integer,  _
                    ByVal AcEInvoiceItemUnitTypeDesc As String) As AcSupPaymentDRow
            Dim rowAcSupPaymentDRow As AcSupPaymentDRow = CType(Me.NewRow,AcSupPaymentDRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPaymentDID, AcSupPaymentMID, ItemNo, ItemDisplaySeq, MatchType, MatchDocumentNo, MatchDocumentDate, AcTermID, ItemAmount, ItemAppliedDiscountAmount, ItemAppliedAmount, ItemBalanceAmount, ItemRemark1, ItemRemark2, ItemRemark3, CreateBy, CreateDate, EditBy, EditDate, Stamp, TermDays, AcCompanyID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTaxInput, ItemTaxAmount, ItemTotalPrice, ItemCurrencyRate, ItemCurrencyRatePayment, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTaxAmount, ItemLocalTotalPrice, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, AcLocationID, AcLocationDesc, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcCompanyName, IsBadDebtRelief, IsSelfRecipient, AcTaxIDSelfRecipient, AccountNoSelfRecipientGST, AccountDescSelfRecipientGST, PDCAmount, ItemGSTAdjustmentAmount, ItemGSTSystemAmount, ItemLocalGSTAdjustmentAmount, ItemLocalGSTSystemAmount, AccountNoDeferredGST, AccountDescDeferredGST, MatchReferenceNumber, GSTBusinessName, GSTBusinessRegistrationNo, GSTBussinessGSTRegistrationNo, GSTImportDeclarationNo, GSTCountry, GSTBillNumber, GSTBillDate, ItemCurrencyAmount, ItemCurrencyAppliedDiscountAmount, ItemCurrencyAppliedAmount, ItemCurrencyBalanceAmount, ItemExchangeGainAmount, ItemExchangeLossAmount, ItemExchangeGainLossAmount, PDCCurrencyAmount, AcTaxIDRealizedGainLoss, MatchDocumentCurrencyRate, IsDirectGST, AcTariffID, TaxType, MatchDocumentAcLocationID, AcEInvoiceItemClassificationID, EInvoiceItemDescription, EInvoiceItemUnitPrice, AcEInvoiceItemTaxTypeID, EInvoiceItemTaxRate, EInvoiceItemTaxAmount, EInvoiceItemTaxExemptionDetails, EInvoiceItemAmountExemptedFromTax, EInvoiceItemSubTotal, EInvoiceItemTotalExcludingTax, EInvoiceItemQuantity, EInvoiceItemMeasurement, EInvoiceItemDiscountRate, EInvoiceItemDiscountAmount, EInvoiceItemFeeChargeRate, EInvoiceItemFeeChargeAmount, EInvoiceItemProductTariffCode, AcEInvoiceItemOriginCountryID, AcEInvoiceItemClassificationDesc, AcEInvoiceItemTaxTypeDesc, MatchDocumentAcLocationDesc, Overdue, AcEInvoiceItemUnitTypeDesc}
            rowAcSupPaymentDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPaymentDRow)
            Return rowAcSupPaymentDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPaymentDID(ByVal AcSupPaymentDID As String) As AcSupPaymentDRow
            Return CType(Me.Rows.Find(New Object() {AcSupPaymentDID}),AcSupPaymentDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupPaymentDDataTable = CType(MyBase.Clone,AcSupPaymentDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPaymentDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPaymentDID = MyBase.Columns("AcSupPaymentDID")
            Me.columnAcSupPaymentMID = MyBase.Columns("AcSupPaymentMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchDocumentDate = MyBase.Columns("MatchDocumentDate")
            Me.columnAcTermID = MyBase.Columns("AcTermID")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemAppliedDiscountAmount = MyBase.Columns("ItemAppliedDiscountAmount")
            Me.columnItemAppliedAmount = MyBase.Columns("ItemAppliedAmount")
            Me.columnItemBalanceAmount = MyBase.Columns("ItemBalanceAmount")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnTermDays = MyBase.Columns("TermDays")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnItemUnitPrice = MyBase.Columns("ItemUnitPrice")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnItemGrossTotal = MyBase.Columns("ItemGrossTotal")
            Me.columnItemDiscountType = MyBase.Columns("ItemDiscountType")
            Me.columnItemDiscountAmount = MyBase.Columns("ItemDiscountAmount")
            Me.columnItemTaxInput = MyBase.Columns("ItemTaxInput")
            Me.columnItemTaxAmount = MyBase.Columns("ItemTaxAmount")
            Me.columnItemTotalPrice = MyBase.Columns("ItemTotalPrice")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemCurrencyRatePayment = MyBase.Columns("ItemCurrencyRatePayment")
            Me.columnItemLocalGrossTotal = MyBase.Columns("ItemLocalGrossTotal")
            Me.columnItemLocalDiscountAmount = MyBase.Columns("ItemLocalDiscountAmount")
            Me.columnItemLocalTaxAmount = MyBase.Columns("ItemLocalTaxAmount")
            Me.columnItemLocalTotalPrice = MyBase.Columns("ItemLocalTotalPrice")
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
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnIsBadDebtRelief = MyBase.Columns("IsBadDebtRelief")
            Me.columnIsSelfRecipient = MyBase.Columns("IsSelfRecipient")
            Me.columnAcTaxIDSelfRecipient = MyBase.Columns("AcTaxIDSelfRecipient")
            Me.columnAccountNoSelfRecipientGST = MyBase.Columns("AccountNoSelfRecipientGST")
            Me.columnAccountDescSelfRecipientGST = MyBase.Columns("AccountDescSelfRecipientGST")
            Me.columnPDCAmount = MyBase.Columns("PDCAmount")
            Me.columnItemGSTAdjustmentAmount = MyBase.Columns("ItemGSTAdjustmentAmount")
            Me.columnItemGSTSystemAmount = MyBase.Columns("ItemGSTSystemAmount")
            Me.columnItemLocalGSTAdjustmentAmount = MyBase.Columns("ItemLocalGSTAdjustmentAmount")
            Me.columnItemLocalGSTSystemAmount = MyBase.Columns("ItemLocalGSTSystemAmount")
            Me.columnAccountNoDeferredGST = MyBase.Columns("AccountNoDeferredGST")
            Me.columnAccountDescDeferredGST = MyBase.Columns("AccountDescDeferredGST")
            Me.columnMatchReferenceNumber = MyBase.Columns("MatchReferenceNumber")
            Me.columnGSTBusinessName = MyBase.Columns("GSTBusinessName")
            Me.columnGSTBusinessRegistrationNo = MyBase.Columns("GSTBusinessRegistrationNo")
            Me.columnGSTBussinessGSTRegistrationNo = MyBase.Columns("GSTBussinessGSTRegistrationNo")
            Me.columnGSTImportDeclarationNo = MyBase.Columns("GSTImportDeclarationNo")
            Me.columnGSTCountry = MyBase.Columns("GSTCountry")
            Me.columnGSTBillNumber = MyBase.Columns("GSTBillNumber")
            Me.columnGSTBillDate = MyBase.Columns("GSTBillDate")
            Me.columnItemCurrencyAmount = MyBase.Columns("ItemCurrencyAmount")
            Me.columnItemCurrencyAppliedDiscountAmount = MyBase.Columns("ItemCurrencyAppliedDiscountAmount")
            Me.columnItemCurrencyAppliedAmount = MyBase.Columns("ItemCurrencyAppliedAmount")
            Me.columnItemCurrencyBalanceAmount = MyBase.Columns("ItemCurrencyBalanceAmount")
            Me.columnItemExchangeGainAmount = MyBase.Columns("ItemExchangeGainAmount")
            Me.columnItemExchangeLossAmount = MyBase.Columns("ItemExchangeLossAmount")
            Me.columnItemExchangeGainLossAmount = MyBase.Columns("ItemExchangeGainLossAmount")
            Me.columnPDCCurrencyAmount = MyBase.Columns("PDCCurrencyAmount")
            Me.columnAcTaxIDRealizedGainLoss = MyBase.Columns("AcTaxIDRealizedGainLoss")
            Me.columnMatchDocumentCurrencyRate = MyBase.Columns("MatchDocumentCurrencyRate")
            Me.columnIsDirectGST = MyBase.Columns("IsDirectGST")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnMatchDocumentAcLocationID = MyBase.Columns("MatchDocumentAcLocationID")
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
            Me.columnMatchDocumentAcLocationDesc = MyBase.Columns("MatchDocumentAcLocationDesc")
            Me.columnOverdue = MyBase.Columns("Overdue")
            Me.columnAcEInvoiceItemUnitTypeDesc = MyBase.Columns("AcEInvoiceItemUnitTypeDesc")
        End Sub
        
    End Class
    
End Class

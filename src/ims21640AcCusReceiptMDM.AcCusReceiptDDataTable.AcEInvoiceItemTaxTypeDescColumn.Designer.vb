Option Strict Off
Option Explicit On

Partial Public Class ims21640AcCusReceiptMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusReceiptDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusReceiptDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceItemTaxTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceItemTaxTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchDocumentAcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDocumentAcLocationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverdueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceItemUnitTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceItemUnitTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemarkDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemarkDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemarkDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemarkDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusReceiptDRow
            Get
                Return CType(Me.Rows(index),AcCusReceiptDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusReceiptDRow(ByVal row As AcCusReceiptDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusReceiptDRow(ByVal AcCusReceiptDID As String, ByVal AcCusReceiptMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchDocumentDate As Date, ByVal AcTermID As String, ByVal ItemAmount As Decimal, ByVal ItemAppliedDiscountAmount As Decimal, ByVal ItemAppliedAmount As Decimal, ByVal ItemBalanceAmount As Decimal, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal ItemRemark3 As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal TermDays As Integer, ByVal AcCompanyID As String, ByVal ItemUnitPrice As Decimal, ByVal ItemQuantity As Decimal, ByVal ItemGrossTotal As Decimal, ByVal ItemDiscountType As String, ByVal ItemDiscountAmount As Decimal, ByVal ItemTotalPrice As Decimal, ByVal ItemCurrencyRate As Decimal, ByVal ItemCurrencyRatePayment As Decimal, ByVal ItemLocalGrossTotal As Decimal, ByVal ItemLocalDiscountAmount As Decimal, ByVal ItemLocalTotalPrice As Decimal, ByVal AcTaxID As String, ByVal ItemIsGSTInclusive As String, ByVal ItemIsCapitalGoods As String, ByVal ItemGSTPercent As Decimal, ByVal ItemUnitPriceInput As Decimal, ByVal ItemUnitPriceWithGST As Decimal, ByVal ItemUnitPriceWithoutGST As Decimal, ByVal ItemGrossTotalWithGST As Decimal, ByVal ItemGrossTotalWithoutGST As Decimal, ByVal ItemDiscountAmountWithGST As Decimal, ByVal ItemDiscountAmountWithoutGST As Decimal, ByVal ItemTotalPriceWithGST As Decimal, ByVal ItemTotalPriceWithoutGST As Decimal, ByVal ItemGSTAmount As Decimal, ByVal ItemLocalGSTAmount As Decimal, ByVal ItemLocalGrossTotalWithGST As Decimal, ByVal ItemLocalGrossTotalWithoutGST As Decimal, ByVal ItemLocalDiscountAmountWithGST As Decimal, ByVal ItemLocalDiscountAmountWithoutGST As Decimal, ByVal ItemLocalTotalPriceWithGST As Decimal, ByVal ItemLocalTotalPriceWithoutGST As Decimal, ByVal AccountNoItem As String, ByVal AccountNoGST As String, ByVal AccountDescItem As String, ByVal AccountDescGST As String, ByVal AcLocationID As String, ByVal AcLocationDesc As String, ByVal AcAccountJobID As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AcCompanyName As String, ByVal IsBadDebtRelief As String, ByVal TotalItemAppliedAmountOnPDC As Decimal, ByVal ItemCurrencyAmount As Decimal, ByVal ItemCurrencyAppliedDiscountAmount As Decimal, ByVal ItemCurrencyAppliedAmount As Decimal, ByVal ItemCurrencyBalanceAmount As Decimal, ByVal ItemExchangeGainAmount As Decimal, ByVal ItemExchangeLossAmount As Decimal, ByVal ItemExchangeGainLossAmount As Decimal, ByVal TotalItemCurrencyAppliedAmountOnPDC As Decimal, ByVal AcTaxIDRealizedGainLoss As String, ByVal MatchDocumentCurrencyRate As Decimal, ByVal AcCustomerID As String, ByVal AcCustomerName As String, ByVal TaxType As String, ByVal AcTariffID As String, ByVal MatchDocumentAcLocationID As String, ByVal AcEInvoiceItemClassificationID As String, ByVal EInvoiceItemDescription As String, ByVal EInvoiceItemUnitPrice As Decimal, ByVal AcEInvoiceItemTaxTypeID As String, ByVal EInvoiceItemTaxRate As Decimal, ByVal EInvoiceItemTaxAmount As Decimal, ByVal EInvoiceItemTaxExemptionDetails As String, ByVal EInvoiceItemAmountExemptedFromTax As Decimal, ByVal EInvoiceItemSubTotal As Decimal, ByVal EInvoiceItemTotalExcludingTax As Decimal, ByVal EInvoiceItemQuantity As Decimal, ByVal EInvoiceItemMeasurement As String, ByVal EInvoiceItemDiscountRate As Decimal, ByVal EInvoiceItemDiscountAmount As Decimal, ByVal EInvoiceItemFeeChargeRate As Decimal, ByVal EInvoiceItemFeeChargeAmount As Decimal, ByVal EInvoiceItemProductTariffCode As String, ByVal AcEInvoiceItemOriginCountryID As String, ByVal AcEInvoiceItemClassificationDesc As String, ByVal AcEInvoiceItemTaxTypeDesc As String, ByVal MatchDocumentAcLocationDesc As String, ByVal Overdue As Integer, ByVal AcEInvoiceItemUnitTypeDesc As String, ByVal ItemRemarkDate1 As Date, ByVal ItemRemarkDate2 As Date) As AcCusReceiptDRow
            Dim rowAcCusReceiptDRow As AcCusReceiptDRow = CType(Me.NewRow,AcCusReceiptDRow)
            Dim columnValuesArray() As Object = New Object() {AcCusReceiptDID, AcCusReceiptMID, ItemNo, ItemDisplaySeq, MatchType, MatchDocumentNo, MatchDocumentDate, AcTermID, ItemAmount, ItemAppliedDiscountAmount, ItemAppliedAmount, ItemBalanceAmount, ItemRemark1, ItemRemark2, ItemRemark3, CreateBy, CreateDate, EditBy, EditDate, Stamp, TermDays, AcCompanyID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTotalPrice, ItemCurrencyRate, ItemCurrencyRatePayment, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTotalPrice, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, AcLocationID, AcLocationDesc, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcCompanyName, IsBadDebtRelief, TotalItemAppliedAmountOnPDC, ItemCurrencyAmount, ItemCurrencyAppliedDiscountAmount, ItemCurrencyAppliedAmount, ItemCurrencyBalanceAmount, ItemExchangeGainAmount, ItemExchangeLossAmount, ItemExchangeGainLossAmount, TotalItemCurrencyAppliedAmountOnPDC, AcTaxIDRealizedGainLoss, MatchDocumentCurrencyRate, AcCustomerID, AcCustomerName, TaxType, AcTariffID, MatchDocumentAcLocationID, AcEInvoiceItemClassificationID, EInvoiceItemDescription, EInvoiceItemUnitPrice, AcEInvoiceItemTaxTypeID, EInvoiceItemTaxRate, EInvoiceItemTaxAmount, EInvoiceItemTaxExemptionDetails, EInvoiceItemAmountExemptedFromTax, EInvoiceItemSubTotal, EInvoiceItemTotalExcludingTax, EInvoiceItemQuantity, EInvoiceItemMeasurement, EInvoiceItemDiscountRate, EInvoiceItemDiscountAmount, EInvoiceItemFeeChargeRate, EInvoiceItemFeeChargeAmount, EInvoiceItemProductTariffCode, AcEInvoiceItemOriginCountryID, AcEInvoiceItemClassificationDesc, AcEInvoiceItemTaxTypeDesc, MatchDocumentAcLocationDesc, Overdue, AcEInvoiceItemUnitTypeDesc, ItemRemarkDate1, ItemRemarkDate2}
            rowAcCusReceiptDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusReceiptDRow)
            Return rowAcCusReceiptDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusReceiptDID(ByVal AcCusReceiptDID As String) As AcCusReceiptDRow
            Return CType(Me.Rows.Find(New Object() {AcCusReceiptDID}),AcCusReceiptDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusReceiptDDataTable = CType(MyBase.Clone,AcCusReceiptDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusReceiptDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusReceiptDID = MyBase.Columns("AcCusReceiptDID")
            Me.columnAcCusReceiptMID = MyBase.Columns("AcCusReceiptMID")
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
            Me.columnItemTotalPrice = MyBase.Columns("ItemTotalPrice")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemCurrencyRatePayment = MyBase.Columns("ItemCurrencyRatePayment")
            Me.columnItemLocalGrossTotal = MyBase.Columns("ItemLocalGrossTotal")
            Me.columnItemLocalDiscountAmount = MyBase.Columns("ItemLocalDiscountAmount")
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
            Me.columnTotalItemAppliedAmountOnPDC = MyBase.Columns("TotalItemAppliedAmountOnPDC")
            Me.columnItemCurrencyAmount = MyBase.Columns("ItemCurrencyAmount")
            Me.columnItemCurrencyAppliedDiscountAmount = MyBase.Columns("ItemCurrencyAppliedDiscountAmount")
            Me.columnItemCurrencyAppliedAmount = MyBase.Columns("ItemCurrencyAppliedAmount")
            Me.columnItemCurrencyBalanceAmount = MyBase.Columns("ItemCurrencyBalanceAmount")
            Me.columnItemExchangeGainAmount = MyBase.Columns("ItemExchangeGainAmount")
            Me.columnItemExchangeLossAmount = MyBase.Columns("ItemExchangeLossAmount")
            Me.columnItemExchangeGainLossAmount = MyBase.Columns("ItemExchangeGainLossAmount")
            Me.columnTotalItemCurrencyAppliedAmountOnPDC = MyBase.Columns("TotalItemCurrencyAppliedAmountOnPDC")
            Me.columnAcTaxIDRealizedGainLoss = MyBase.Columns("AcTaxIDRealizedGainLoss")
            Me.columnMatchDocumentCurrencyRate = MyBase.Columns("MatchDocumentCurrencyRate")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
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
            Me.columnItemRemarkDate1 = MyBase.Columns("ItemRemarkDate1")
            Me.columnItemRemarkDate2 = MyBase.Columns("ItemRemarkDate2")
        End Sub
        
    End Class
    
End Class

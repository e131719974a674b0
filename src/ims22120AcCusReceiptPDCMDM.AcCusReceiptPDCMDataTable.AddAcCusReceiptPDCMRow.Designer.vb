Option Strict Off
Option Explicit On

Partial Public Class ims22120AcCusReceiptPDCMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusReceiptPDCMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusReceiptPDCMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusReceiptPDCMRow( _
                    ByVal AcCusReceiptPDCMID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentItemAmount As Decimal,  _
                    ByVal DocumentItemAppliedDiscountAmount As Decimal,  _
                    ByVal DocumentItemAppliedAmount As Decimal,  _
                    ByVal DocumentItemBalanceAmount As Decimal,  _
                    ByVal DocumentPaymentAmount As Decimal,  _
                    ByVal DocumentUnappliedAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsEnableGST As String,  _
                    ByVal DocumentItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST As Decimal,  _
                    ByVal DocumentItemGSTAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTAmount As Decimal,  _
                    ByVal DocumentLocalItemGrossTotal As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithoutGST As Decimal,  _
                    ByVal AccountNoTrade As String,  _
                    ByVal AccountNoTradeBadDebt As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AcCountryID As String,  _
                    ByVal AcCusReceiptTypeID As String,  _
                    ByVal Payee As String,  _
                    ByVal BusinessRegisterNumber As String,  _
                    ByVal AcCusSalesOrderMID As String,  _
                    ByVal AcTaxIDDeposit As String,  _
                    ByVal DepositIsGSTInclusive As String,  _
                    ByVal DepositGSTPercent As Decimal,  _
                    ByVal DocumentDepositAmountWithGST As Decimal,  _
                    ByVal DocumentDepositAmountWithoutGST As Decimal,  _
                    ByVal DocumentDepositGSTAmount As Decimal,  _
                    ByVal DocumentLocalDepositGSTAmount As Decimal,  _
                    ByVal DocumentLocalDepositAmountWithGST As Decimal,  _
                    ByVal DocumentLocalDepositAmountWithoutGST As Decimal,  _
                    ByVal AcCustomerName As String,  _
                    ByVal CustomerAcCurrencyID As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTradeBadDebt As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcCountryName As String,  _
                    ByVal MatchPaymentItemReferenceNumber As String,  _
                    ByVal MatchDocumentNumber As String,  _
                    ByVal AcCusReceiptMID As String,  _
                    ByVal MatchAcCusReceiptMIDDate As Date,  _
                    ByVal AcSalesmanID As String,  _
                    ByVal AcSalesmanName As String,  _
                    ByVal ExportDeclarationNumber As String,  _
                    ByVal BusinessGSTRegistrationNo As String,  _
                    ByVal DocumentItemCurrencyAmount As Decimal,  _
                    ByVal DocumentItemCurrencyAppliedDiscountAmount As Decimal,  _
                    ByVal DocumentItemCurrencyAppliedAmount As Decimal,  _
                    ByVal DocumentItemCurrencyBalanceAmount As Decimal,  _
                    ByVal DocumentPaymentCurrencyAmount As Decimal,  _
                    ByVal DocumentUnappliedCurrencyAmount As Decimal,  _
                    ByVal DocumentItemExchangeGainAmount As Decimal,  _
                    ByVal DocumentItemExchangeLossAmount As Decimal,  _
                    ByVal DocumentItemExchangeGainLossAmount As Decimal,  _
                    ByVal IsCleared As String,  _
                    ByVal ChequeDate As Date,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal SSTExemptionCertNumber As String) As AcCusReceiptPDCMRow
            Dim rowAcCusReceiptPDCMRow As AcCusReceiptPDCMRow = CType(Me.NewRow,AcCusReceiptPDCMRow)
            Dim columnValuesArray() As Object = New Object() {AcCusReceiptPDCMID, AcCustomerID, AcLocationID, DocumentDate, DocumentItemAmount, DocumentItemAppliedDiscountAmount, DocumentItemAppliedAmount, DocumentItemBalanceAmount, DocumentPaymentAmount, DocumentUnappliedAmount, AcCurrencyID, CurrencyRate, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, AcCompanyID, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoTradeBadDebt, AcAccountDepartmentID, AcAccountJobID, AccountNoDiscount, AccountNoTax, AcCountryID, AcCusReceiptTypeID, Payee, BusinessRegisterNumber, AcCusSalesOrderMID, AcTaxIDDeposit, DepositIsGSTInclusive, DepositGSTPercent, DocumentDepositAmountWithGST, DocumentDepositAmountWithoutGST, DocumentDepositGSTAmount, DocumentLocalDepositGSTAmount, DocumentLocalDepositAmountWithGST, DocumentLocalDepositAmountWithoutGST, AcCustomerName, CustomerAcCurrencyID, AcLocationDesc, AcCompanyName, AccountDescTrade, AccountDescTradeBadDebt, AccountDescTax, AccountDescDiscount, AcAccountJobDesc, AcAccountDepartmentDesc, AcCountryName, MatchPaymentItemReferenceNumber, MatchDocumentNumber, AcCusReceiptMID, MatchAcCusReceiptMIDDate, AcSalesmanID, AcSalesmanName, ExportDeclarationNumber, BusinessGSTRegistrationNo, DocumentItemCurrencyAmount, DocumentItemCurrencyAppliedDiscountAmount, DocumentItemCurrencyAppliedAmount, DocumentItemCurrencyBalanceAmount, DocumentPaymentCurrencyAmount, DocumentUnappliedCurrencyAmount, DocumentItemExchangeGainAmount, DocumentItemExchangeLossAmount, DocumentItemExchangeGainLossAmount, IsCleared, ChequeDate, IsEnableSLT, IsEnableSVT, SSTExemptionCertNumber}
            rowAcCusReceiptPDCMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusReceiptPDCMRow)
            Return rowAcCusReceiptPDCMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusReceiptPDCMID(ByVal AcCusReceiptPDCMID As String) As AcCusReceiptPDCMRow
            Return CType(Me.Rows.Find(New Object() {AcCusReceiptPDCMID}),AcCusReceiptPDCMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusReceiptPDCMDataTable = CType(MyBase.Clone,AcCusReceiptPDCMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusReceiptPDCMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusReceiptPDCMID = MyBase.Columns("AcCusReceiptPDCMID")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentItemAmount = MyBase.Columns("DocumentItemAmount")
            Me.columnDocumentItemAppliedDiscountAmount = MyBase.Columns("DocumentItemAppliedDiscountAmount")
            Me.columnDocumentItemAppliedAmount = MyBase.Columns("DocumentItemAppliedAmount")
            Me.columnDocumentItemBalanceAmount = MyBase.Columns("DocumentItemBalanceAmount")
            Me.columnDocumentPaymentAmount = MyBase.Columns("DocumentPaymentAmount")
            Me.columnDocumentUnappliedAmount = MyBase.Columns("DocumentUnappliedAmount")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnDocumentItemGrossTotal = MyBase.Columns("DocumentItemGrossTotal")
            Me.columnDocumentItemDiscountTotal = MyBase.Columns("DocumentItemDiscountTotal")
            Me.columnDocumentItemTotalPrice = MyBase.Columns("DocumentItemTotalPrice")
            Me.columnDocumentDiscountType = MyBase.Columns("DocumentDiscountType")
            Me.columnDocumentDiscountAmount = MyBase.Columns("DocumentDiscountAmount")
            Me.columnDocumentNetAmount = MyBase.Columns("DocumentNetAmount")
            Me.columnDocumentCentBalance = MyBase.Columns("DocumentCentBalance")
            Me.columnDocumentFinalAmount = MyBase.Columns("DocumentFinalAmount")
            Me.columnDocumentLocalItemTotalPrice = MyBase.Columns("DocumentLocalItemTotalPrice")
            Me.columnDocumentLocalDiscountAmount = MyBase.Columns("DocumentLocalDiscountAmount")
            Me.columnDocumentLocalNetAmount = MyBase.Columns("DocumentLocalNetAmount")
            Me.columnDocumentLocalCentBalance = MyBase.Columns("DocumentLocalCentBalance")
            Me.columnDocumentLocalFinalAmount = MyBase.Columns("DocumentLocalFinalAmount")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsEnableGST = MyBase.Columns("IsEnableGST")
            Me.columnDocumentItemGrossTotalWithGST = MyBase.Columns("DocumentItemGrossTotalWithGST")
            Me.columnDocumentItemGrossTotalWithoutGST = MyBase.Columns("DocumentItemGrossTotalWithoutGST")
            Me.columnDocumentItemDiscountAmountWithGST = MyBase.Columns("DocumentItemDiscountAmountWithGST")
            Me.columnDocumentItemDiscountAmountWithoutGST = MyBase.Columns("DocumentItemDiscountAmountWithoutGST")
            Me.columnDocumentItemTotalPriceWithGST = MyBase.Columns("DocumentItemTotalPriceWithGST")
            Me.columnDocumentItemTotalPriceWithoutGST = MyBase.Columns("DocumentItemTotalPriceWithoutGST")
            Me.columnDocumentItemGSTAmount = MyBase.Columns("DocumentItemGSTAmount")
            Me.columnDocumentItemLocalGSTAmount = MyBase.Columns("DocumentItemLocalGSTAmount")
            Me.columnDocumentLocalItemGrossTotal = MyBase.Columns("DocumentLocalItemGrossTotal")
            Me.columnDocumentLocalItemGrossTotalWithGST = MyBase.Columns("DocumentLocalItemGrossTotalWithGST")
            Me.columnDocumentLocalItemGrossTotalWithoutGST = MyBase.Columns("DocumentLocalItemGrossTotalWithoutGST")
            Me.columnDocumentLocalItemDiscountTotalWithGST = MyBase.Columns("DocumentLocalItemDiscountTotalWithGST")
            Me.columnDocumentLocalItemDiscountTotalWithoutGST = MyBase.Columns("DocumentLocalItemDiscountTotalWithoutGST")
            Me.columnAccountNoTrade = MyBase.Columns("AccountNoTrade")
            Me.columnAccountNoTradeBadDebt = MyBase.Columns("AccountNoTradeBadDebt")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAccountNoDiscount = MyBase.Columns("AccountNoDiscount")
            Me.columnAccountNoTax = MyBase.Columns("AccountNoTax")
            Me.columnAcCountryID = MyBase.Columns("AcCountryID")
            Me.columnAcCusReceiptTypeID = MyBase.Columns("AcCusReceiptTypeID")
            Me.columnPayee = MyBase.Columns("Payee")
            Me.columnBusinessRegisterNumber = MyBase.Columns("BusinessRegisterNumber")
            Me.columnAcCusSalesOrderMID = MyBase.Columns("AcCusSalesOrderMID")
            Me.columnAcTaxIDDeposit = MyBase.Columns("AcTaxIDDeposit")
            Me.columnDepositIsGSTInclusive = MyBase.Columns("DepositIsGSTInclusive")
            Me.columnDepositGSTPercent = MyBase.Columns("DepositGSTPercent")
            Me.columnDocumentDepositAmountWithGST = MyBase.Columns("DocumentDepositAmountWithGST")
            Me.columnDocumentDepositAmountWithoutGST = MyBase.Columns("DocumentDepositAmountWithoutGST")
            Me.columnDocumentDepositGSTAmount = MyBase.Columns("DocumentDepositGSTAmount")
            Me.columnDocumentLocalDepositGSTAmount = MyBase.Columns("DocumentLocalDepositGSTAmount")
            Me.columnDocumentLocalDepositAmountWithGST = MyBase.Columns("DocumentLocalDepositAmountWithGST")
            Me.columnDocumentLocalDepositAmountWithoutGST = MyBase.Columns("DocumentLocalDepositAmountWithoutGST")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnCustomerAcCurrencyID = MyBase.Columns("CustomerAcCurrencyID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescTradeBadDebt = MyBase.Columns("AccountDescTradeBadDebt")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcCountryName = MyBase.Columns("AcCountryName")
            Me.columnMatchPaymentItemReferenceNumber = MyBase.Columns("MatchPaymentItemReferenceNumber")
            Me.columnMatchDocumentNumber = MyBase.Columns("MatchDocumentNumber")
            Me.columnAcCusReceiptMID = MyBase.Columns("AcCusReceiptMID")
            Me.columnMatchAcCusReceiptMIDDate = MyBase.Columns("MatchAcCusReceiptMIDDate")
            Me.columnAcSalesmanID = MyBase.Columns("AcSalesmanID")
            Me.columnAcSalesmanName = MyBase.Columns("AcSalesmanName")
            Me.columnExportDeclarationNumber = MyBase.Columns("ExportDeclarationNumber")
            Me.columnBusinessGSTRegistrationNo = MyBase.Columns("BusinessGSTRegistrationNo")
            Me.columnDocumentItemCurrencyAmount = MyBase.Columns("DocumentItemCurrencyAmount")
            Me.columnDocumentItemCurrencyAppliedDiscountAmount = MyBase.Columns("DocumentItemCurrencyAppliedDiscountAmount")
            Me.columnDocumentItemCurrencyAppliedAmount = MyBase.Columns("DocumentItemCurrencyAppliedAmount")
            Me.columnDocumentItemCurrencyBalanceAmount = MyBase.Columns("DocumentItemCurrencyBalanceAmount")
            Me.columnDocumentPaymentCurrencyAmount = MyBase.Columns("DocumentPaymentCurrencyAmount")
            Me.columnDocumentUnappliedCurrencyAmount = MyBase.Columns("DocumentUnappliedCurrencyAmount")
            Me.columnDocumentItemExchangeGainAmount = MyBase.Columns("DocumentItemExchangeGainAmount")
            Me.columnDocumentItemExchangeLossAmount = MyBase.Columns("DocumentItemExchangeLossAmount")
            Me.columnDocumentItemExchangeGainLossAmount = MyBase.Columns("DocumentItemExchangeGainLossAmount")
            Me.columnIsCleared = MyBase.Columns("IsCleared")
            Me.columnChequeDate = MyBase.Columns("ChequeDate")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
        End Sub
        
    End Class
    
End Class

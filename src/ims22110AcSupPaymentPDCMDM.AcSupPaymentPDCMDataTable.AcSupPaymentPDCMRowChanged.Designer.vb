Option Strict Off
Option Explicit On

Partial Public Class ims22110AcSupPaymentPDCMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentPDCMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPaymentPDCMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentPDCMRowChanged As AcSupPaymentPDCMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentPDCMRowDeleting As AcSupPaymentPDCMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentPDCMRowDeleted As AcSupPaymentPDCMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPaymentPDCMRow(ByVal row As AcSupPaymentPDCMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPaymentPDCMRow( _
                    ByVal AcSupPaymentPDCMID As String,  _
                    ByVal AcSupplierID As String,  _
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
                    ByVal AcSupplierName As String,  _
                    ByVal SupplierAcCurrencyID As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTaxTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal DocumentLocalItemTaxTotal As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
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
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTradeBadDebt As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal ImportDeclarationNumber As String,  _
                    ByVal AcSupPaymentTypeID As String,  _
                    ByVal Payee As String,  _
                    ByVal BusinessRegisterNumber As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchDocumentDate As Date,  _
                    ByVal MatchPaymentItemReferenceNumber As String,  _
                    ByVal MatchInvoiceNumber As String,  _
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
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String) As AcSupPaymentPDCMRow
            Dim rowAcSupPaymentPDCMRow As AcSupPaymentPDCMRow = CType(Me.NewRow,AcSupPaymentPDCMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPaymentPDCMID, AcSupplierID, AcLocationID, DocumentDate, DocumentItemAmount, DocumentItemAppliedDiscountAmount, DocumentItemAppliedAmount, DocumentItemBalanceAmount, DocumentPaymentAmount, DocumentUnappliedAmount, AcCurrencyID, CurrencyRate, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, SupplierAcCurrencyID, AcLocationDesc, AcCompanyID, AcCompanyName, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoTradeBadDebt, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTradeBadDebt, AccountDescTax, AccountDescDiscount, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, ImportDeclarationNumber, AcSupPaymentTypeID, Payee, BusinessRegisterNumber, MatchDocumentNo, MatchDocumentDate, MatchPaymentItemReferenceNumber, MatchInvoiceNumber, DocumentItemCurrencyAmount, DocumentItemCurrencyAppliedDiscountAmount, DocumentItemCurrencyAppliedAmount, DocumentItemCurrencyBalanceAmount, DocumentPaymentCurrencyAmount, DocumentUnappliedCurrencyAmount, DocumentItemExchangeGainAmount, DocumentItemExchangeLossAmount, DocumentItemExchangeGainLossAmount, IsCleared, ChequeDate, SSTExemptionCertNumber, IsEnableSLT, IsEnableSVT}
            rowAcSupPaymentPDCMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPaymentPDCMRow)
            Return rowAcSupPaymentPDCMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPaymentPDCMID(ByVal AcSupPaymentPDCMID As String) As AcSupPaymentPDCMRow
            Return CType(Me.Rows.Find(New Object() {AcSupPaymentPDCMID}),AcSupPaymentPDCMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupPaymentPDCMDataTable = CType(MyBase.Clone,AcSupPaymentPDCMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPaymentPDCMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPaymentPDCMID = MyBase.Columns("AcSupPaymentPDCMID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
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
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnSupplierAcCurrencyID = MyBase.Columns("SupplierAcCurrencyID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnDocumentItemGrossTotal = MyBase.Columns("DocumentItemGrossTotal")
            Me.columnDocumentItemDiscountTotal = MyBase.Columns("DocumentItemDiscountTotal")
            Me.columnDocumentItemTaxTotal = MyBase.Columns("DocumentItemTaxTotal")
            Me.columnDocumentItemTotalPrice = MyBase.Columns("DocumentItemTotalPrice")
            Me.columnDocumentDiscountType = MyBase.Columns("DocumentDiscountType")
            Me.columnDocumentDiscountAmount = MyBase.Columns("DocumentDiscountAmount")
            Me.columnDocumentNetAmount = MyBase.Columns("DocumentNetAmount")
            Me.columnDocumentCentBalance = MyBase.Columns("DocumentCentBalance")
            Me.columnDocumentFinalAmount = MyBase.Columns("DocumentFinalAmount")
            Me.columnDocumentLocalItemTaxTotal = MyBase.Columns("DocumentLocalItemTaxTotal")
            Me.columnDocumentLocalItemTotalPrice = MyBase.Columns("DocumentLocalItemTotalPrice")
            Me.columnDocumentLocalDiscountAmount = MyBase.Columns("DocumentLocalDiscountAmount")
            Me.columnDocumentLocalNetAmount = MyBase.Columns("DocumentLocalNetAmount")
            Me.columnDocumentLocalCentBalance = MyBase.Columns("DocumentLocalCentBalance")
            Me.columnDocumentLocalFinalAmount = MyBase.Columns("DocumentLocalFinalAmount")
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
            Me.columnAccountNoDiscount = MyBase.Columns("AccountNoDiscount")
            Me.columnAccountNoTax = MyBase.Columns("AccountNoTax")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescTradeBadDebt = MyBase.Columns("AccountDescTradeBadDebt")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnImportDeclarationNumber = MyBase.Columns("ImportDeclarationNumber")
            Me.columnAcSupPaymentTypeID = MyBase.Columns("AcSupPaymentTypeID")
            Me.columnPayee = MyBase.Columns("Payee")
            Me.columnBusinessRegisterNumber = MyBase.Columns("BusinessRegisterNumber")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchDocumentDate = MyBase.Columns("MatchDocumentDate")
            Me.columnMatchPaymentItemReferenceNumber = MyBase.Columns("MatchPaymentItemReferenceNumber")
            Me.columnMatchInvoiceNumber = MyBase.Columns("MatchInvoiceNumber")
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
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
        End Sub
        
    End Class
    
End Class

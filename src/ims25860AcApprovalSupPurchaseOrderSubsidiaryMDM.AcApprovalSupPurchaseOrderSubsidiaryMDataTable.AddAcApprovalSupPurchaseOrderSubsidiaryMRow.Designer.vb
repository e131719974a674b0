Option Strict Off
Option Explicit On

Partial Public Class ims25860AcApprovalSupPurchaseOrderSubsidiaryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderSubsidiaryMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderSubsidiaryMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcApprovalSupPurchaseOrderSubsidiaryMRow(ByVal row As AcApprovalSupPurchaseOrderSubsidiaryMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcApprovalSupPurchaseOrderSubsidiaryMRow( _
                    ByVal AcApprovalSupPurchaseOrderSubsidiaryMID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DeliveryDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTaxTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal DocumentLocalItemTaxTotal As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal ShipToShipVia As String,  _
                    ByVal ShipToAddress1 As String,  _
                    ByVal ShipToAddress2 As String,  _
                    ByVal ShipToAddress3 As String,  _
                    ByVal ShipToAddress4 As String,  _
                    ByVal ShipToPhone1 As String,  _
                    ByVal ShipToPhone2 As String,  _
                    ByVal ShipToFax As String,  _
                    ByVal ShipToContact1 As String,  _
                    ByVal ShipToContact2 As String,  _
                    ByVal ShipToAttention As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal ImportDeclarationNumber As String,  _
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
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal IsConsignmentINStockOnly As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal ApprovalStatus As String,  _
                    ByVal ApprovalAcUserID As String,  _
                    ByVal ApprovalAcUserName As String,  _
                    ByVal ApprovalRemark As String,  _
                    ByVal ApprovalDate As Date,  _
                    ByVal ApprovalDateTime As Date,  _
                    ByVal AcSupApprovalID As String,  _
                    ByVal AcShippingMethodID As String,  _
                    ByVal DocumentImportFileName As String,  _
                    ByVal RequestDocumentItemGrossTotal As Decimal,  _
                    ByVal RequestDocumentItemDiscountTotal As Decimal,  _
                    ByVal RequestDocumentItemTaxTotal As Decimal,  _
                    ByVal RequestDocumentItemTotalPrice As Decimal,  _
                    ByVal RequestDocumentDiscountType As String,  _
                    ByVal RequestDocumentDiscountAmount As Decimal,  _
                    ByVal RequestDocumentNetAmount As Decimal,  _
                    ByVal RequestDocumentCentBalance As Decimal,  _
                    ByVal RequestDocumentFinalAmount As Decimal,  _
                    ByVal RequestDocumentLocalItemTaxTotal As Decimal,  _
                    ByVal RequestDocumentLocalItemTotalPrice As Decimal,  _
                    ByVal RequestDocumentLocalDiscountAmount As Decimal,  _
                    ByVal RequestDocumentLocalNetAmount As Decimal,  _
                    ByVal RequestDocumentLocalCentBalance As Decimal,  _
                    ByVal RequestDocumentLocalFinalAmount As Decimal,  _
                    ByVal RequestDocumentItemGrossTotalWithGST As Decimal,  _
                    ByVal RequestDocumentItemGrossTotalWithoutGST As Decimal,  _
                    ByVal RequestDocumentItemDiscountAmountWithGST As Decimal,  _
                    ByVal RequestDocumentItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal RequestDocumentItemTotalPriceWithGST As Decimal,  _
                    ByVal RequestDocumentItemTotalPriceWithoutGST As Decimal,  _
                    ByVal RequestDocumentItemGSTAmount As Decimal,  _
                    ByVal RequestDocumentItemLocalGSTAmount As Decimal,  _
                    ByVal RequestDocumentLocalItemGrossTotal As Decimal,  _
                    ByVal RequestDocumentLocalItemGrossTotalWithGST As Decimal,  _
                    ByVal RequestDocumentLocalItemGrossTotalWithoutGST As Decimal,  _
                    ByVal RequestDocumentLocalItemDiscountTotalWithGST As Decimal,  _
                    ByVal RequestDocumentLocalItemDiscountTotalWithoutGST As Decimal,  _
                    ByVal DocumentApprovalStatus As String,  _
                    ByVal DocumentApprovalPerformedBy As String,  _
                    ByVal DocumentApprovalPerformedDate As Date,  _
                    ByVal DocumentApprovalRemark As String,  _
                    ByVal AcApprovalFlowID As String,  _
                    ByVal AcApprovalFlowTierID As String,  _
                    ByVal AcApprovalFlowTierLevelID As String,  _
                    ByVal ApprovalLevelRequired As Integer,  _
                    ByVal ApprovalLevelCurrent As Integer,  _
                    ByVal AcSupPurchaseOrderMID As String,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal IsAllowExceedCreditLimit As String,  _
                    ByVal IsAllowExceedCreditTerm As String,  _
                    ByVal LocalCreditLimit As Decimal,  _
                    ByVal LocalBalanceAmount As Decimal,  _
                    ByVal LongestOutstandingDate As Date,  _
                    ByVal LongestOustandingDays As Integer,  _
                    ByVal IsExceedCreditTerm As String,  _
                    ByVal IsExceedCreditLimit As String,  _
                    ByVal TermDays As Integer,  _
                    ByVal AcShippingMethodDesc As String,  _
                    ByVal AcApprovalDocumentFlowID As String,  _
                    ByVal AcStockDepartmentID As String,  _
                    ByVal IsEnableStockControlByStockDepartment As String,  _
                    ByVal ApprovalTier As Integer,  _
                    ByVal ApprovalTierAmountFrom As Decimal,  _
                    ByVal ApprovalTierAmountTo As Decimal,  _
                    ByVal ApprovalUserCountRequired As Integer,  _
                    ByVal ApprovalUserCountCurrent As Integer,  _
                    ByVal IsEnableAutoApproval As String,  _
                    ByVal AutoApprovalAction As String,  _
                    ByVal AutoApprovalCutOffGracePeriodInHour As Integer,  _
                    ByVal AutoApprovalCutOffDayID As Integer,  _
                    ByVal AutoApprovalCutOffHourID As Integer,  _
                    ByVal AutoApprovalCutOffDayOfWeek As String,  _
                    ByVal AutoApprovalCutOffTimeID As String,  _
                    ByVal AutoApprovalDateScheduled As Date,  _
                    ByVal AutoApprovalDatePerformed As Date,  _
                    ByVal ApprovalRequestDate As Date,  _
                    ByVal ApprovalUserListCurrent As String,  _
                    ByVal PurchaseOrderExpiryDate As Date,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Cost As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Sell As Decimal,  _
                    ByVal DocumentGrossProfitAmount As Decimal,  _
                    ByVal SubsidiaryDatabaseName As String,  _
                    ByVal SubsidiaryCompanyID As String,  _
                    ByVal SubsidiaryLocationID As String,  _
                    ByVal DocumentGrossProfitPercent As Decimal,  _
                    ByVal Datasource As String,  _
                    ByVal IsParentCompanyImport As String) As AcApprovalSupPurchaseOrderSubsidiaryMRow
            Dim rowAcApprovalSupPurchaseOrderSubsidiaryMRow As AcApprovalSupPurchaseOrderSubsidiaryMRow = CType(Me.NewRow,AcApprovalSupPurchaseOrderSubsidiaryMRow)
            Dim columnValuesArray() As Object = New Object() {AcApprovalSupPurchaseOrderSubsidiaryMID, AcSupplierID, AcLocationID, DocumentDate, DeliveryDate, AcTermID, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipToShipVia, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, CreateBy, CreateDate, EditBy, EditDate, Stamp, ImportDeclarationNumber, AcCompanyID, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AcAccountDepartmentID, AcAccountJobID, AccountNoDiscount, AccountNoTax, AcPurchaseGroupMID, IsConsignmentINStockOnly, SSTExemptionCertNumber, IsEnableSVT, IsEnableSLT, ApprovalStatus, ApprovalAcUserID, ApprovalAcUserName, ApprovalRemark, ApprovalDate, ApprovalDateTime, AcSupApprovalID, AcShippingMethodID, DocumentImportFileName, RequestDocumentItemGrossTotal, RequestDocumentItemDiscountTotal, RequestDocumentItemTaxTotal, RequestDocumentItemTotalPrice, RequestDocumentDiscountType, RequestDocumentDiscountAmount, RequestDocumentNetAmount, RequestDocumentCentBalance, RequestDocumentFinalAmount, RequestDocumentLocalItemTaxTotal, RequestDocumentLocalItemTotalPrice, RequestDocumentLocalDiscountAmount, RequestDocumentLocalNetAmount, RequestDocumentLocalCentBalance, RequestDocumentLocalFinalAmount, RequestDocumentItemGrossTotalWithGST, RequestDocumentItemGrossTotalWithoutGST, RequestDocumentItemDiscountAmountWithGST, RequestDocumentItemDiscountAmountWithoutGST, RequestDocumentItemTotalPriceWithGST, RequestDocumentItemTotalPriceWithoutGST, RequestDocumentItemGSTAmount, RequestDocumentItemLocalGSTAmount, RequestDocumentLocalItemGrossTotal, RequestDocumentLocalItemGrossTotalWithGST, RequestDocumentLocalItemGrossTotalWithoutGST, RequestDocumentLocalItemDiscountTotalWithGST, RequestDocumentLocalItemDiscountTotalWithoutGST, DocumentApprovalStatus, DocumentApprovalPerformedBy, DocumentApprovalPerformedDate, DocumentApprovalRemark, AcApprovalFlowID, AcApprovalFlowTierID, AcApprovalFlowTierLevelID, ApprovalLevelRequired, ApprovalLevelCurrent, AcSupPurchaseOrderMID, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyName, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobDesc, AcAccountDepartmentDesc, IsAllowExceedCreditLimit, IsAllowExceedCreditTerm, LocalCreditLimit, LocalBalanceAmount, LongestOutstandingDate, LongestOustandingDays, IsExceedCreditTerm, IsExceedCreditLimit, TermDays, AcShippingMethodDesc, AcApprovalDocumentFlowID, AcStockDepartmentID, IsEnableStockControlByStockDepartment, ApprovalTier, ApprovalTierAmountFrom, ApprovalTierAmountTo, ApprovalUserCountRequired, ApprovalUserCountCurrent, IsEnableAutoApproval, AutoApprovalAction, AutoApprovalCutOffGracePeriodInHour, AutoApprovalCutOffDayID, AutoApprovalCutOffHourID, AutoApprovalCutOffDayOfWeek, AutoApprovalCutOffTimeID, AutoApprovalDateScheduled, AutoApprovalDatePerformed, ApprovalRequestDate, ApprovalUserListCurrent, PurchaseOrderExpiryDate, DocumentItemTotalPriceWithoutGST_Cost, DocumentItemTotalPriceWithoutGST_Sell, DocumentGrossProfitAmount, SubsidiaryDatabaseName, SubsidiaryCompanyID, SubsidiaryLocationID, DocumentGrossProfitPercent, Datasource, IsParentCompanyImport}
            rowAcApprovalSupPurchaseOrderSubsidiaryMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcApprovalSupPurchaseOrderSubsidiaryMRow)
            Return rowAcApprovalSupPurchaseOrderSubsidiaryMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcApprovalSupPurchaseOrderSubsidiaryMID(ByVal AcApprovalSupPurchaseOrderSubsidiaryMID As String) As AcApprovalSupPurchaseOrderSubsidiaryMRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalSupPurchaseOrderSubsidiaryMID}),AcApprovalSupPurchaseOrderSubsidiaryMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalSupPurchaseOrderSubsidiaryMDataTable = CType(MyBase.Clone,AcApprovalSupPurchaseOrderSubsidiaryMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalSupPurchaseOrderSubsidiaryMDataTable()
        End Function
        
    End Class
    
End Class

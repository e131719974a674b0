Option Strict Off
Option Explicit On

Partial Public Class ims25580AcApprovalSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcApprovalSupPurchaseOrderMRow( _
                    ByVal AcApprovalSupPurchaseOrderMID As String,  _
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
                    ByVal DocumentGrossProfitPercent As Decimal) As AcApprovalSupPurchaseOrderMRow
            Dim rowAcApprovalSupPurchaseOrderMRow As AcApprovalSupPurchaseOrderMRow = CType(Me.NewRow,AcApprovalSupPurchaseOrderMRow)
            Dim columnValuesArray() As Object = New Object() {AcApprovalSupPurchaseOrderMID, AcSupplierID, AcLocationID, DocumentDate, DeliveryDate, AcTermID, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipToShipVia, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, CreateBy, CreateDate, EditBy, EditDate, Stamp, ImportDeclarationNumber, AcCompanyID, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AcAccountDepartmentID, AcAccountJobID, AccountNoDiscount, AccountNoTax, AcPurchaseGroupMID, IsConsignmentINStockOnly, SSTExemptionCertNumber, IsEnableSVT, IsEnableSLT, ApprovalStatus, ApprovalAcUserID, ApprovalAcUserName, ApprovalRemark, ApprovalDate, ApprovalDateTime, AcSupApprovalID, AcShippingMethodID, DocumentImportFileName, RequestDocumentItemGrossTotal, RequestDocumentItemDiscountTotal, RequestDocumentItemTaxTotal, RequestDocumentItemTotalPrice, RequestDocumentDiscountType, RequestDocumentDiscountAmount, RequestDocumentNetAmount, RequestDocumentCentBalance, RequestDocumentFinalAmount, RequestDocumentLocalItemTaxTotal, RequestDocumentLocalItemTotalPrice, RequestDocumentLocalDiscountAmount, RequestDocumentLocalNetAmount, RequestDocumentLocalCentBalance, RequestDocumentLocalFinalAmount, RequestDocumentItemGrossTotalWithGST, RequestDocumentItemGrossTotalWithoutGST, RequestDocumentItemDiscountAmountWithGST, RequestDocumentItemDiscountAmountWithoutGST, RequestDocumentItemTotalPriceWithGST, RequestDocumentItemTotalPriceWithoutGST, RequestDocumentItemGSTAmount, RequestDocumentItemLocalGSTAmount, RequestDocumentLocalItemGrossTotal, RequestDocumentLocalItemGrossTotalWithGST, RequestDocumentLocalItemGrossTotalWithoutGST, RequestDocumentLocalItemDiscountTotalWithGST, RequestDocumentLocalItemDiscountTotalWithoutGST, DocumentApprovalStatus, DocumentApprovalPerformedBy, DocumentApprovalPerformedDate, DocumentApprovalRemark, AcApprovalFlowID, AcApprovalFlowTierID, AcApprovalFlowTierLevelID, ApprovalLevelRequired, ApprovalLevelCurrent, AcSupPurchaseOrderMID, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyName, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobDesc, AcAccountDepartmentDesc, IsAllowExceedCreditLimit, IsAllowExceedCreditTerm, LocalCreditLimit, LocalBalanceAmount, LongestOutstandingDate, LongestOustandingDays, IsExceedCreditTerm, IsExceedCreditLimit, TermDays, AcShippingMethodDesc, AcApprovalDocumentFlowID, AcStockDepartmentID, IsEnableStockControlByStockDepartment, ApprovalTier, ApprovalTierAmountFrom, ApprovalTierAmountTo, ApprovalUserCountRequired, ApprovalUserCountCurrent, IsEnableAutoApproval, AutoApprovalAction, AutoApprovalCutOffGracePeriodInHour, AutoApprovalCutOffDayID, AutoApprovalCutOffHourID, AutoApprovalCutOffDayOfWeek, AutoApprovalCutOffTimeID, AutoApprovalDateScheduled, AutoApprovalDatePerformed, ApprovalRequestDate, ApprovalUserListCurrent, PurchaseOrderExpiryDate, DocumentItemTotalPriceWithoutGST_Cost, DocumentItemTotalPriceWithoutGST_Sell, DocumentGrossProfitAmount, DocumentGrossProfitPercent}
            rowAcApprovalSupPurchaseOrderMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcApprovalSupPurchaseOrderMRow)
            Return rowAcApprovalSupPurchaseOrderMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcApprovalSupPurchaseOrderMID(ByVal AcApprovalSupPurchaseOrderMID As String) As AcApprovalSupPurchaseOrderMRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalSupPurchaseOrderMID}),AcApprovalSupPurchaseOrderMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalSupPurchaseOrderMDataTable = CType(MyBase.Clone,AcApprovalSupPurchaseOrderMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalSupPurchaseOrderMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcApprovalSupPurchaseOrderMID = MyBase.Columns("AcApprovalSupPurchaseOrderMID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDeliveryDate = MyBase.Columns("DeliveryDate")
            Me.columnAcTermID = MyBase.Columns("AcTermID")
            Me.columnDocumentItemGrossTotal = MyBase.Columns("DocumentItemGrossTotal")
            Me.columnDocumentItemDiscountTotal = MyBase.Columns("DocumentItemDiscountTotal")
            Me.columnDocumentItemTaxTotal = MyBase.Columns("DocumentItemTaxTotal")
            Me.columnDocumentItemTotalPrice = MyBase.Columns("DocumentItemTotalPrice")
            Me.columnDocumentDiscountType = MyBase.Columns("DocumentDiscountType")
            Me.columnDocumentDiscountAmount = MyBase.Columns("DocumentDiscountAmount")
            Me.columnDocumentNetAmount = MyBase.Columns("DocumentNetAmount")
            Me.columnDocumentCentBalance = MyBase.Columns("DocumentCentBalance")
            Me.columnDocumentFinalAmount = MyBase.Columns("DocumentFinalAmount")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnDocumentLocalItemTaxTotal = MyBase.Columns("DocumentLocalItemTaxTotal")
            Me.columnDocumentLocalItemTotalPrice = MyBase.Columns("DocumentLocalItemTotalPrice")
            Me.columnDocumentLocalDiscountAmount = MyBase.Columns("DocumentLocalDiscountAmount")
            Me.columnDocumentLocalNetAmount = MyBase.Columns("DocumentLocalNetAmount")
            Me.columnDocumentLocalCentBalance = MyBase.Columns("DocumentLocalCentBalance")
            Me.columnDocumentLocalFinalAmount = MyBase.Columns("DocumentLocalFinalAmount")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnShipToShipVia = MyBase.Columns("ShipToShipVia")
            Me.columnShipToAddress1 = MyBase.Columns("ShipToAddress1")
            Me.columnShipToAddress2 = MyBase.Columns("ShipToAddress2")
            Me.columnShipToAddress3 = MyBase.Columns("ShipToAddress3")
            Me.columnShipToAddress4 = MyBase.Columns("ShipToAddress4")
            Me.columnShipToPhone1 = MyBase.Columns("ShipToPhone1")
            Me.columnShipToPhone2 = MyBase.Columns("ShipToPhone2")
            Me.columnShipToFax = MyBase.Columns("ShipToFax")
            Me.columnShipToContact1 = MyBase.Columns("ShipToContact1")
            Me.columnShipToContact2 = MyBase.Columns("ShipToContact2")
            Me.columnShipToAttention = MyBase.Columns("ShipToAttention")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnImportDeclarationNumber = MyBase.Columns("ImportDeclarationNumber")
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
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAccountNoDiscount = MyBase.Columns("AccountNoDiscount")
            Me.columnAccountNoTax = MyBase.Columns("AccountNoTax")
            Me.columnAcPurchaseGroupMID = MyBase.Columns("AcPurchaseGroupMID")
            Me.columnIsConsignmentINStockOnly = MyBase.Columns("IsConsignmentINStockOnly")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnApprovalStatus = MyBase.Columns("ApprovalStatus")
            Me.columnApprovalAcUserID = MyBase.Columns("ApprovalAcUserID")
            Me.columnApprovalAcUserName = MyBase.Columns("ApprovalAcUserName")
            Me.columnApprovalRemark = MyBase.Columns("ApprovalRemark")
            Me.columnApprovalDate = MyBase.Columns("ApprovalDate")
            Me.columnApprovalDateTime = MyBase.Columns("ApprovalDateTime")
            Me.columnAcSupApprovalID = MyBase.Columns("AcSupApprovalID")
            Me.columnAcShippingMethodID = MyBase.Columns("AcShippingMethodID")
            Me.columnDocumentImportFileName = MyBase.Columns("DocumentImportFileName")
            Me.columnRequestDocumentItemGrossTotal = MyBase.Columns("RequestDocumentItemGrossTotal")
            Me.columnRequestDocumentItemDiscountTotal = MyBase.Columns("RequestDocumentItemDiscountTotal")
            Me.columnRequestDocumentItemTaxTotal = MyBase.Columns("RequestDocumentItemTaxTotal")
            Me.columnRequestDocumentItemTotalPrice = MyBase.Columns("RequestDocumentItemTotalPrice")
            Me.columnRequestDocumentDiscountType = MyBase.Columns("RequestDocumentDiscountType")
            Me.columnRequestDocumentDiscountAmount = MyBase.Columns("RequestDocumentDiscountAmount")
            Me.columnRequestDocumentNetAmount = MyBase.Columns("RequestDocumentNetAmount")
            Me.columnRequestDocumentCentBalance = MyBase.Columns("RequestDocumentCentBalance")
            Me.columnRequestDocumentFinalAmount = MyBase.Columns("RequestDocumentFinalAmount")
            Me.columnRequestDocumentLocalItemTaxTotal = MyBase.Columns("RequestDocumentLocalItemTaxTotal")
            Me.columnRequestDocumentLocalItemTotalPrice = MyBase.Columns("RequestDocumentLocalItemTotalPrice")
            Me.columnRequestDocumentLocalDiscountAmount = MyBase.Columns("RequestDocumentLocalDiscountAmount")
            Me.columnRequestDocumentLocalNetAmount = MyBase.Columns("RequestDocumentLocalNetAmount")
            Me.columnRequestDocumentLocalCentBalance = MyBase.Columns("RequestDocumentLocalCentBalance")
            Me.columnRequestDocumentLocalFinalAmount = MyBase.Columns("RequestDocumentLocalFinalAmount")
            Me.columnRequestDocumentItemGrossTotalWithGST = MyBase.Columns("RequestDocumentItemGrossTotalWithGST")
            Me.columnRequestDocumentItemGrossTotalWithoutGST = MyBase.Columns("RequestDocumentItemGrossTotalWithoutGST")
            Me.columnRequestDocumentItemDiscountAmountWithGST = MyBase.Columns("RequestDocumentItemDiscountAmountWithGST")
            Me.columnRequestDocumentItemDiscountAmountWithoutGST = MyBase.Columns("RequestDocumentItemDiscountAmountWithoutGST")
            Me.columnRequestDocumentItemTotalPriceWithGST = MyBase.Columns("RequestDocumentItemTotalPriceWithGST")
            Me.columnRequestDocumentItemTotalPriceWithoutGST = MyBase.Columns("RequestDocumentItemTotalPriceWithoutGST")
            Me.columnRequestDocumentItemGSTAmount = MyBase.Columns("RequestDocumentItemGSTAmount")
            Me.columnRequestDocumentItemLocalGSTAmount = MyBase.Columns("RequestDocumentItemLocalGSTAmount")
            Me.columnRequestDocumentLocalItemGrossTotal = MyBase.Columns("RequestDocumentLocalItemGrossTotal")
            Me.columnRequestDocumentLocalItemGrossTotalWithGST = MyBase.Columns("RequestDocumentLocalItemGrossTotalWithGST")
            Me.columnRequestDocumentLocalItemGrossTotalWithoutGST = MyBase.Columns("RequestDocumentLocalItemGrossTotalWithoutGST")
            Me.columnRequestDocumentLocalItemDiscountTotalWithGST = MyBase.Columns("RequestDocumentLocalItemDiscountTotalWithGST")
            Me.columnRequestDocumentLocalItemDiscountTotalWithoutGST = MyBase.Columns("RequestDocumentLocalItemDiscountTotalWithoutGST")
            Me.columnDocumentApprovalStatus = MyBase.Columns("DocumentApprovalStatus")
            Me.columnDocumentApprovalPerformedBy = MyBase.Columns("DocumentApprovalPerformedBy")
            Me.columnDocumentApprovalPerformedDate = MyBase.Columns("DocumentApprovalPerformedDate")
            Me.columnDocumentApprovalRemark = MyBase.Columns("DocumentApprovalRemark")
            Me.columnAcApprovalFlowID = MyBase.Columns("AcApprovalFlowID")
            Me.columnAcApprovalFlowTierID = MyBase.Columns("AcApprovalFlowTierID")
            Me.columnAcApprovalFlowTierLevelID = MyBase.Columns("AcApprovalFlowTierLevelID")
            Me.columnApprovalLevelRequired = MyBase.Columns("ApprovalLevelRequired")
            Me.columnApprovalLevelCurrent = MyBase.Columns("ApprovalLevelCurrent")
            Me.columnAcSupPurchaseOrderMID = MyBase.Columns("AcSupPurchaseOrderMID")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcTermDesc = MyBase.Columns("AcTermDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnIsAllowExceedCreditLimit = MyBase.Columns("IsAllowExceedCreditLimit")
            Me.columnIsAllowExceedCreditTerm = MyBase.Columns("IsAllowExceedCreditTerm")
            Me.columnLocalCreditLimit = MyBase.Columns("LocalCreditLimit")
            Me.columnLocalBalanceAmount = MyBase.Columns("LocalBalanceAmount")
            Me.columnLongestOutstandingDate = MyBase.Columns("LongestOutstandingDate")
            Me.columnLongestOustandingDays = MyBase.Columns("LongestOustandingDays")
            Me.columnIsExceedCreditTerm = MyBase.Columns("IsExceedCreditTerm")
            Me.columnIsExceedCreditLimit = MyBase.Columns("IsExceedCreditLimit")
            Me.columnTermDays = MyBase.Columns("TermDays")
            Me.columnAcShippingMethodDesc = MyBase.Columns("AcShippingMethodDesc")
            Me.columnAcApprovalDocumentFlowID = MyBase.Columns("AcApprovalDocumentFlowID")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
            Me.columnIsEnableStockControlByStockDepartment = MyBase.Columns("IsEnableStockControlByStockDepartment")
            Me.columnApprovalTier = MyBase.Columns("ApprovalTier")
            Me.columnApprovalTierAmountFrom = MyBase.Columns("ApprovalTierAmountFrom")
            Me.columnApprovalTierAmountTo = MyBase.Columns("ApprovalTierAmountTo")
            Me.columnApprovalUserCountRequired = MyBase.Columns("ApprovalUserCountRequired")
            Me.columnApprovalUserCountCurrent = MyBase.Columns("ApprovalUserCountCurrent")
            Me.columnIsEnableAutoApproval = MyBase.Columns("IsEnableAutoApproval")
            Me.columnAutoApprovalAction = MyBase.Columns("AutoApprovalAction")
            Me.columnAutoApprovalCutOffGracePeriodInHour = MyBase.Columns("AutoApprovalCutOffGracePeriodInHour")
            Me.columnAutoApprovalCutOffDayID = MyBase.Columns("AutoApprovalCutOffDayID")
            Me.columnAutoApprovalCutOffHourID = MyBase.Columns("AutoApprovalCutOffHourID")
            Me.columnAutoApprovalCutOffDayOfWeek = MyBase.Columns("AutoApprovalCutOffDayOfWeek")
            Me.columnAutoApprovalCutOffTimeID = MyBase.Columns("AutoApprovalCutOffTimeID")
            Me.columnAutoApprovalDateScheduled = MyBase.Columns("AutoApprovalDateScheduled")
            Me.columnAutoApprovalDatePerformed = MyBase.Columns("AutoApprovalDatePerformed")
            Me.columnApprovalRequestDate = MyBase.Columns("ApprovalRequestDate")
            Me.columnApprovalUserListCurrent = MyBase.Columns("ApprovalUserListCurrent")
            Me.columnPurchaseOrderExpiryDate = MyBase.Columns("PurchaseOrderExpiryDate")
            Me.columnDocumentItemTotalPriceWithoutGST_Cost = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Cost")
            Me.columnDocumentItemTotalPriceWithoutGST_Sell = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Sell")
            Me.columnDocumentGrossProfitAmount = MyBase.Columns("DocumentGrossProfitAmount")
            Me.columnDocumentGrossProfitPercent = MyBase.Columns("DocumentGrossProfitPercent")
        End Sub
        
    End Class
    
End Class

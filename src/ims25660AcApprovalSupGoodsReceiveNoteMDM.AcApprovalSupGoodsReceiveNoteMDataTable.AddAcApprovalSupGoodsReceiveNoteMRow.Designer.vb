Option Strict Off
Option Explicit On

Partial Public Class ims25660AcApprovalSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupGoodsReceiveNoteMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupGoodsReceiveNoteMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcApprovalSupGoodsReceiveNoteMRow(ByVal AcApprovalSupGoodsReceiveNoteMID As String, ByVal AcSupplierID As String, ByVal AcLocationID As String, ByVal DocumentDate As Date, ByVal AcTermID As String, ByVal DocumentItemGrossTotal As Decimal, ByVal DocumentItemDiscountTotal As Decimal, ByVal DocumentItemTaxTotal As Decimal, ByVal DocumentItemTotalPrice As Decimal, ByVal DocumentDiscountType As String, ByVal DocumentDiscountAmount As Decimal, ByVal DocumentNetAmount As Decimal, ByVal DocumentCentBalance As Decimal, ByVal DocumentFinalAmount As Decimal, ByVal AcCurrencyID As String, ByVal CurrencyRate As Decimal, ByVal DocumentLocalItemTaxTotal As Decimal, ByVal DocumentLocalItemTotalPrice As Decimal, ByVal DocumentLocalDiscountAmount As Decimal, ByVal DocumentLocalNetAmount As Decimal, ByVal DocumentLocalCentBalance As Decimal, ByVal DocumentLocalFinalAmount As Decimal, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String, ByVal DocumentNote As String, ByVal IsCancel As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal ImportDeclarationNumber As String, ByVal AcCompanyID As String, ByVal IsEnableGST As String, ByVal DocumentItemGrossTotalWithGST As Decimal, ByVal DocumentItemGrossTotalWithoutGST As Decimal, ByVal DocumentItemDiscountAmountWithGST As Decimal, ByVal DocumentItemDiscountAmountWithoutGST As Decimal, ByVal DocumentItemTotalPriceWithGST As Decimal, ByVal DocumentItemTotalPriceWithoutGST As Decimal, ByVal DocumentItemGSTAmount As Decimal, ByVal DocumentItemLocalGSTAmount As Decimal, ByVal DocumentLocalItemGrossTotal As Decimal, ByVal DocumentLocalItemGrossTotalWithGST As Decimal, ByVal DocumentLocalItemGrossTotalWithoutGST As Decimal, ByVal DocumentLocalItemDiscountTotalWithGST As Decimal, ByVal DocumentLocalItemDiscountTotalWithoutGST As Decimal, ByVal AccountNoTrade As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobID As String, ByVal AccountNoDiscount As String, ByVal AccountNoTax As String, ByVal AcPurchaseGroupMID As String, ByVal IsConsignmentINStockOnly As String, ByVal SSTExemptionCertNumber As String, ByVal IsEnableSVT As String, ByVal IsEnableSLT As String, ByVal RequestDocumentItemGrossTotal As Decimal, ByVal RequestDocumentItemDiscountTotal As Decimal, ByVal RequestDocumentItemTaxTotal As Decimal, ByVal RequestDocumentItemTotalPrice As Decimal, ByVal RequestDocumentDiscountType As String, ByVal RequestDocumentDiscountAmount As Decimal, ByVal RequestDocumentNetAmount As Decimal, ByVal RequestDocumentCentBalance As Decimal, ByVal RequestDocumentFinalAmount As Decimal, ByVal RequestDocumentLocalItemTaxTotal As Decimal, ByVal RequestDocumentLocalItemTotalPrice As Decimal, ByVal RequestDocumentLocalDiscountAmount As Decimal, ByVal RequestDocumentLocalNetAmount As Decimal, ByVal RequestDocumentLocalCentBalance As Decimal, ByVal RequestDocumentLocalFinalAmount As Decimal, ByVal RequestDocumentItemGrossTotalWithGST As Decimal, ByVal RequestDocumentItemGrossTotalWithoutGST As Decimal, ByVal RequestDocumentItemDiscountAmountWithGST As Decimal, ByVal RequestDocumentItemDiscountAmountWithoutGST As Decimal, ByVal RequestDocumentItemTotalPriceWithGST As Decimal, ByVal RequestDocumentItemTotalPriceWithoutGST As Decimal, ByVal RequestDocumentItemGSTAmount As Decimal, ByVal RequestDocumentItemLocalGSTAmount As Decimal, ByVal RequestDocumentLocalItemGrossTotal As Decimal, ByVal RequestDocumentLocalItemGrossTotalWithGST As Decimal, ByVal RequestDocumentLocalItemGrossTotalWithoutGST As Decimal, ByVal RequestDocumentLocalItemDiscountTotalWithGST As Decimal, ByVal RequestDocumentLocalItemDiscountTotalWithoutGST As Decimal, ByVal DocumentApprovalStatus As String, ByVal DocumentApprovalPerformedBy As String, ByVal DocumentApprovalPerformedDate As Date, ByVal DocumentApprovalRemark As String, ByVal AcApprovalFlowID As String, ByVal AcApprovalFlowTierID As String, ByVal AcApprovalFlowTierLevelID As String, ByVal ApprovalLevelRequired As Integer, ByVal ApprovalLevelCurrent As Integer, ByVal AcSupGoodsReceiveNoteMID As String, ByVal AcSupplierName As String, ByVal AcTermDesc As String, ByVal AcLocationDesc As String, ByVal AcCompanyName As String, ByVal AccountDescTrade As String, ByVal AccountDescTax As String, ByVal AccountDescDiscount As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AcApprovalDocumentFlowID As String, ByVal AcStockDepartmentID As String, ByVal IsEnableStockControlByStockDepartment As String, ByVal ApprovalTier As Integer, ByVal ApprovalTierAmountFrom As Decimal, ByVal ApprovalTierAmountTo As Decimal, ByVal ApprovalUserCountRequired As Integer, ByVal ApprovalUserCountCurrent As Integer, ByVal IsEnableAutoApproval As String, ByVal AutoApprovalAction As String, ByVal AutoApprovalCutOffGracePeriodInHour As Integer, ByVal AutoApprovalCutOffDayID As Integer, ByVal AutoApprovalCutOffHourID As Integer, ByVal AutoApprovalCutOffDayOfWeek As String, ByVal AutoApprovalCutOffTimeID As String, ByVal AutoApprovalDateScheduled As Date, ByVal AutoApprovalDatePerformed As Date, ByVal ApprovalRequestDate As Date, ByVal ApprovalUserListCurrent As String, ByVal AcSupGoodsReceiveRecordMID As String, ByVal GRRAcSupPurchaseOrderMID As String, ByVal GRRSupplierDONumber As String, ByVal GRRDocumentFinalAmount As Decimal, ByVal GRRVariance As Decimal, ByVal GRRSupplierInvoiceNumber As String, ByVal GRRSupplierInvoiceDate As Date, ByVal DocumentItemTotalPriceWithoutGST_Cost As Decimal, ByVal DocumentItemTotalPriceWithoutGST_Sell As Decimal, ByVal DocumentGrossProfitAmount As Decimal, ByVal DocumentGrossProfitPercent As Decimal) As AcApprovalSupGoodsReceiveNoteMRow
            Dim rowAcApprovalSupGoodsReceiveNoteMRow As AcApprovalSupGoodsReceiveNoteMRow = CType(Me.NewRow,AcApprovalSupGoodsReceiveNoteMRow)
            Dim columnValuesArray() As Object = New Object() {AcApprovalSupGoodsReceiveNoteMID, AcSupplierID, AcLocationID, DocumentDate, AcTermID, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, ImportDeclarationNumber, AcCompanyID, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AcAccountDepartmentID, AcAccountJobID, AccountNoDiscount, AccountNoTax, AcPurchaseGroupMID, IsConsignmentINStockOnly, SSTExemptionCertNumber, IsEnableSVT, IsEnableSLT, RequestDocumentItemGrossTotal, RequestDocumentItemDiscountTotal, RequestDocumentItemTaxTotal, RequestDocumentItemTotalPrice, RequestDocumentDiscountType, RequestDocumentDiscountAmount, RequestDocumentNetAmount, RequestDocumentCentBalance, RequestDocumentFinalAmount, RequestDocumentLocalItemTaxTotal, RequestDocumentLocalItemTotalPrice, RequestDocumentLocalDiscountAmount, RequestDocumentLocalNetAmount, RequestDocumentLocalCentBalance, RequestDocumentLocalFinalAmount, RequestDocumentItemGrossTotalWithGST, RequestDocumentItemGrossTotalWithoutGST, RequestDocumentItemDiscountAmountWithGST, RequestDocumentItemDiscountAmountWithoutGST, RequestDocumentItemTotalPriceWithGST, RequestDocumentItemTotalPriceWithoutGST, RequestDocumentItemGSTAmount, RequestDocumentItemLocalGSTAmount, RequestDocumentLocalItemGrossTotal, RequestDocumentLocalItemGrossTotalWithGST, RequestDocumentLocalItemGrossTotalWithoutGST, RequestDocumentLocalItemDiscountTotalWithGST, RequestDocumentLocalItemDiscountTotalWithoutGST, DocumentApprovalStatus, DocumentApprovalPerformedBy, DocumentApprovalPerformedDate, DocumentApprovalRemark, AcApprovalFlowID, AcApprovalFlowTierID, AcApprovalFlowTierLevelID, ApprovalLevelRequired, ApprovalLevelCurrent, AcSupGoodsReceiveNoteMID, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyName, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobDesc, AcAccountDepartmentDesc, AcApprovalDocumentFlowID, AcStockDepartmentID, IsEnableStockControlByStockDepartment, ApprovalTier, ApprovalTierAmountFrom, ApprovalTierAmountTo, ApprovalUserCountRequired, ApprovalUserCountCurrent, IsEnableAutoApproval, AutoApprovalAction, AutoApprovalCutOffGracePeriodInHour, AutoApprovalCutOffDayID, AutoApprovalCutOffHourID, AutoApprovalCutOffDayOfWeek, AutoApprovalCutOffTimeID, AutoApprovalDateScheduled, AutoApprovalDatePerformed, ApprovalRequestDate, ApprovalUserListCurrent, AcSupGoodsReceiveRecordMID, GRRAcSupPurchaseOrderMID, GRRSupplierDONumber, GRRDocumentFinalAmount, GRRVariance, GRRSupplierInvoiceNumber, GRRSupplierInvoiceDate, DocumentItemTotalPriceWithoutGST_Cost, DocumentItemTotalPriceWithoutGST_Sell, DocumentGrossProfitAmount, DocumentGrossProfitPercent}
            rowAcApprovalSupGoodsReceiveNoteMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcApprovalSupGoodsReceiveNoteMRow)
            Return rowAcApprovalSupGoodsReceiveNoteMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcApprovalSupGoodsReceiveNoteMID(ByVal AcApprovalSupGoodsReceiveNoteMID As String) As AcApprovalSupGoodsReceiveNoteMRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalSupGoodsReceiveNoteMID}),AcApprovalSupGoodsReceiveNoteMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalSupGoodsReceiveNoteMDataTable = CType(MyBase.Clone,AcApprovalSupGoodsReceiveNoteMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalSupGoodsReceiveNoteMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcApprovalSupGoodsReceiveNoteMID = MyBase.Columns("AcApprovalSupGoodsReceiveNoteMID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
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
            Me.columnAcSupGoodsReceiveNoteMID = MyBase.Columns("AcSupGoodsReceiveNoteMID")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcTermDesc = MyBase.Columns("AcTermDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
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
            Me.columnAcSupGoodsReceiveRecordMID = MyBase.Columns("AcSupGoodsReceiveRecordMID")
            Me.columnGRRAcSupPurchaseOrderMID = MyBase.Columns("GRRAcSupPurchaseOrderMID")
            Me.columnGRRSupplierDONumber = MyBase.Columns("GRRSupplierDONumber")
            Me.columnGRRDocumentFinalAmount = MyBase.Columns("GRRDocumentFinalAmount")
            Me.columnGRRVariance = MyBase.Columns("GRRVariance")
            Me.columnGRRSupplierInvoiceNumber = MyBase.Columns("GRRSupplierInvoiceNumber")
            Me.columnGRRSupplierInvoiceDate = MyBase.Columns("GRRSupplierInvoiceDate")
            Me.columnDocumentItemTotalPriceWithoutGST_Cost = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Cost")
            Me.columnDocumentItemTotalPriceWithoutGST_Sell = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Sell")
            Me.columnDocumentGrossProfitAmount = MyBase.Columns("DocumentGrossProfitAmount")
            Me.columnDocumentGrossProfitPercent = MyBase.Columns("DocumentGrossProfitPercent")
        End Sub
        
    End Class
    
End Class

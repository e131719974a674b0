Option Strict Off
Option Explicit On

Partial Public Class ims21180AcSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPurchaseOrderMRow)
        
        Private columnAcSupPurchaseOrderMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDeliveryDate As Global.System.Data.DataColumn
        
        Private columnAcTermID As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnShipToShipVia As Global.System.Data.DataColumn
        
        Private columnShipToAddress1 As Global.System.Data.DataColumn
        
        Private columnShipToAddress2 As Global.System.Data.DataColumn
        
        Private columnShipToAddress3 As Global.System.Data.DataColumn
        
        Private columnShipToAddress4 As Global.System.Data.DataColumn
        
        Private columnShipToPhone1 As Global.System.Data.DataColumn
        
        Private columnShipToPhone2 As Global.System.Data.DataColumn
        
        Private columnShipToFax As Global.System.Data.DataColumn
        
        Private columnShipToContact1 As Global.System.Data.DataColumn
        
        Private columnShipToContact2 As Global.System.Data.DataColumn
        
        Private columnShipToAttention As Global.System.Data.DataColumn
        
        Private columnImportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnAcTermDesc As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnIsOutstanding As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoTrade As Global.System.Data.DataColumn
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnAcPurchaseGroupMID As Global.System.Data.DataColumn
        
        Private columnIsConsignmentINStockOnly As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnLocalCreditLimit As Global.System.Data.DataColumn
        
        Private columnLocalBalanceAmount As Global.System.Data.DataColumn
        
        Private columnLongestOutstandingDate As Global.System.Data.DataColumn
        
        Private columnLongestOustandingDays As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnTermDays As Global.System.Data.DataColumn
        
        Private columnApprovalStatus As Global.System.Data.DataColumn
        
        Private columnApprovalAcUserID As Global.System.Data.DataColumn
        
        Private columnApprovalAcUserName As Global.System.Data.DataColumn
        
        Private columnApprovalRemark As Global.System.Data.DataColumn
        
        Private columnApprovalDate As Global.System.Data.DataColumn
        
        Private columnApprovalDateTime As Global.System.Data.DataColumn
        
        Private columnAcSupApprovalID As Global.System.Data.DataColumn
        
        Private columnAcShippingMethodID As Global.System.Data.DataColumn
        
        Private columnAcShippingMethodDesc As Global.System.Data.DataColumn
        
        Private columnDocumentImportFileName As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnIsOutstandingGoodsReceiveRecord As Global.System.Data.DataColumn
        
        Private columnPurchaseOrderExpiryDate As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST_Cost As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST_Sell As Global.System.Data.DataColumn
        
        Private columnDocumentGrossProfitAmount As Global.System.Data.DataColumn
        
        Private columnDocumentGrossProfitPercent As Global.System.Data.DataColumn
        
        Private columnDocumentApprovalRemark As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPurchaseOrderMRowDeleting As AcSupPurchaseOrderMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPurchaseOrderMRowDeleted As AcSupPurchaseOrderMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPurchaseOrderMRow(ByVal row As AcSupPurchaseOrderMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPurchaseOrderMRow( _
                    ByVal AcSupPurchaseOrderMID As String,  _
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
                    ByVal ImportDeclarationNumber As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsOutstanding As String,  _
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
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal IsConsignmentINStockOnly As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsAllowExceedCreditLimit As String,  _
                    ByVal IsAllowExceedCreditTerm As String,  _
                    ByVal LocalCreditLimit As Decimal,  _
                    ByVal LocalBalanceAmount As Decimal,  _
                    ByVal LongestOutstandingDate As Date,  _
                    ByVal LongestOustandingDays As Integer,  _
                    ByVal IsExceedCreditTerm As String,  _
                    ByVal IsExceedCreditLimit As String,  _
                    ByVal TermDays As Integer,  _
                    ByVal ApprovalStatus As String,  _
                    ByVal ApprovalAcUserID As String,  _
                    ByVal ApprovalAcUserName As String,  _
                    ByVal ApprovalRemark As String,  _
                    ByVal ApprovalDate As Date,  _
                    ByVal ApprovalDateTime As Date,  _
                    ByVal AcSupApprovalID As String,  _
                    ByVal AcShippingMethodID As String,  _
                    ByVal AcShippingMethodDesc As String,  _
                    ByVal DocumentImportFileName As String,  _
                    ByVal AcStockDepartmentID As String,  _
                    ByVal IsOutstandingGoodsReceiveRecord As String,  _
                    ByVal PurchaseOrderExpiryDate As Date,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Cost As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Sell As Decimal,  _
                    ByVal DocumentGrossProfitAmount As Decimal,  _
                    ByVal DocumentGrossProfitPercent As Decimal,  _
                    ByVal DocumentApprovalRemark As String) As AcSupPurchaseOrderMRow
            Dim rowAcSupPurchaseOrderMRow As AcSupPurchaseOrderMRow = CType(Me.NewRow,AcSupPurchaseOrderMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPurchaseOrderMID, AcSupplierID, AcLocationID, DocumentDate, DeliveryDate, AcTermID, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipToShipVia, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, ImportDeclarationNumber, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyID, AcCompanyName, IsOutstanding, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcPurchaseGroupMID, IsConsignmentINStockOnly, SSTExemptionCertNumber, IsEnableSLT, IsEnableSVT, IsAllowExceedCreditLimit, IsAllowExceedCreditTerm, LocalCreditLimit, LocalBalanceAmount, LongestOutstandingDate, LongestOustandingDays, IsExceedCreditTerm, IsExceedCreditLimit, TermDays, ApprovalStatus, ApprovalAcUserID, ApprovalAcUserName, ApprovalRemark, ApprovalDate, ApprovalDateTime, AcSupApprovalID, AcShippingMethodID, AcShippingMethodDesc, DocumentImportFileName, AcStockDepartmentID, IsOutstandingGoodsReceiveRecord, PurchaseOrderExpiryDate, DocumentItemTotalPriceWithoutGST_Cost, DocumentItemTotalPriceWithoutGST_Sell, DocumentGrossProfitAmount, DocumentGrossProfitPercent, DocumentApprovalRemark}
            rowAcSupPurchaseOrderMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPurchaseOrderMRow)
            Return rowAcSupPurchaseOrderMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPurchaseOrderMID(ByVal AcSupPurchaseOrderMID As String) As AcSupPurchaseOrderMRow
            Return CType(Me.Rows.Find(New Object() {AcSupPurchaseOrderMID}),AcSupPurchaseOrderMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupPurchaseOrderMDataTable = CType(MyBase.Clone,AcSupPurchaseOrderMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPurchaseOrderMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPurchaseOrderMID = MyBase.Columns("AcSupPurchaseOrderMID")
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
            Me.columnImportDeclarationNumber = MyBase.Columns("ImportDeclarationNumber")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcTermDesc = MyBase.Columns("AcTermDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnIsOutstanding = MyBase.Columns("IsOutstanding")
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
            Me.columnAccountNoDiscount = MyBase.Columns("AccountNoDiscount")
            Me.columnAccountNoTax = MyBase.Columns("AccountNoTax")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcPurchaseGroupMID = MyBase.Columns("AcPurchaseGroupMID")
            Me.columnIsConsignmentINStockOnly = MyBase.Columns("IsConsignmentINStockOnly")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnIsAllowExceedCreditLimit = MyBase.Columns("IsAllowExceedCreditLimit")
            Me.columnIsAllowExceedCreditTerm = MyBase.Columns("IsAllowExceedCreditTerm")
            Me.columnLocalCreditLimit = MyBase.Columns("LocalCreditLimit")
            Me.columnLocalBalanceAmount = MyBase.Columns("LocalBalanceAmount")
            Me.columnLongestOutstandingDate = MyBase.Columns("LongestOutstandingDate")
            Me.columnLongestOustandingDays = MyBase.Columns("LongestOustandingDays")
            Me.columnIsExceedCreditTerm = MyBase.Columns("IsExceedCreditTerm")
            Me.columnIsExceedCreditLimit = MyBase.Columns("IsExceedCreditLimit")
            Me.columnTermDays = MyBase.Columns("TermDays")
            Me.columnApprovalStatus = MyBase.Columns("ApprovalStatus")
            Me.columnApprovalAcUserID = MyBase.Columns("ApprovalAcUserID")
            Me.columnApprovalAcUserName = MyBase.Columns("ApprovalAcUserName")
            Me.columnApprovalRemark = MyBase.Columns("ApprovalRemark")
            Me.columnApprovalDate = MyBase.Columns("ApprovalDate")
            Me.columnApprovalDateTime = MyBase.Columns("ApprovalDateTime")
            Me.columnAcSupApprovalID = MyBase.Columns("AcSupApprovalID")
            Me.columnAcShippingMethodID = MyBase.Columns("AcShippingMethodID")
            Me.columnAcShippingMethodDesc = MyBase.Columns("AcShippingMethodDesc")
            Me.columnDocumentImportFileName = MyBase.Columns("DocumentImportFileName")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
            Me.columnIsOutstandingGoodsReceiveRecord = MyBase.Columns("IsOutstandingGoodsReceiveRecord")
            Me.columnPurchaseOrderExpiryDate = MyBase.Columns("PurchaseOrderExpiryDate")
            Me.columnDocumentItemTotalPriceWithoutGST_Cost = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Cost")
            Me.columnDocumentItemTotalPriceWithoutGST_Sell = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Sell")
            Me.columnDocumentGrossProfitAmount = MyBase.Columns("DocumentGrossProfitAmount")
            Me.columnDocumentGrossProfitPercent = MyBase.Columns("DocumentGrossProfitPercent")
            Me.columnDocumentApprovalRemark = MyBase.Columns("DocumentApprovalRemark")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22450AcShopeeStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopeeStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopeeStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcShopeeStoreRow(ByVal AcShopeeStoreID As String, ByVal AcShopeeStoreDesc As String, ByVal AcCompanyID As String, ByVal IsActive As String, ByVal ShopeePartnerID As String, ByVal ShopeePartnerKey As String, ByVal ShopeeShopID As String, ByVal ShopeeShopName As String, ByVal ShopeeShopDescription As String, ByVal ShopeeShopCountry As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal IsAutoDownloadProducts As String, ByVal IsAutoDownloadOrders As String, ByVal SHP_DownloadFromDate As Date, ByVal AcCustomerID As String, ByVal IsMatchWithStockID As String, ByVal IsMatchWithBarcode As String, ByVal IsIncludeShippingFee As String, ByVal IsLockGenerateCusInvoice As String, ByVal IsGenerateCusInvoiceforOpen As String, ByVal IsGenerateCusInvoiceforCompleted As String, ByVal SHP_CusInvoicePrefixSetting As String, ByVal SHP_CusInvoiceDocumentPrefix As String, ByVal SHP_GenerateCusInvoiceFromDate As Date, ByVal AcLocationID As String, ByVal AcStockIDShipping As String, ByVal AcStockUOMIDShipping As String, ByVal AcStockIDVoucher As String, ByVal AcStockUOMIDVoucher As String, ByVal AcStockIDCoin As String, ByVal AcStockUOMIDCoin As String, ByVal AcStockIDCreditCard As String, ByVal AcStockUOMIDCreditCard As String, ByVal IsIncludeVoucher As String, ByVal IsAutoSyncQuantity As String, ByVal AutoSyncQuantitySelection As String, ByVal LastSyncDate As Date, ByVal SHP_OrderDownloadFromDays As Integer, ByVal SHP_InvoiceGeneratedFromDays As Integer, ByVal ShopeeExpireTime As Date, ByVal SHP_EffectiveDate As Date, ByVal ShopeeAccessToken As String, ByVal RefreshToken As String, ByVal RefreshTokenDateGenerated As Date, ByVal RefreshTokenDateExpire As Date, ByVal AccessTokenExpireIn As Integer, ByVal AccessTokenDateGenerated As Date, ByVal AccessTokenDateExpiry As Date, ByVal ShopeeAuthorizeCode As String, ByVal ShopeeAPIURL As String, ByVal SHP_status As String, ByVal SHP_is_sip As String, ByVal SHP_is_cb As String, ByVal SHP_is_cnsc As String, ByVal SHP_request_id As String, ByVal SHP_auth_time As Date, ByVal SHP_shop_cbsc As String, ByVal SHP_mtsku_upgraded_status As String, ByVal OrderDownloadAsyncLimit As Integer, ByVal IsIncludePlatformVoucher As String, ByVal AcStockIDPlatformVoucher As String, ByVal AcStockUOMIDPlatformVoucher As String, ByVal IsIncludeCoin As String, ByVal IsIncludeCreditCard As String, ByVal IsIncludeProductProtection As String, ByVal AcStockIDProductProtection As String, ByVal AcStockUOMIDProductProtection As String, ByVal ShopeePartnerKeyDateExpire As Date, ByVal ShopeeDomainURL As String, ByVal ShopeeDomainUsername As String, ByVal ShopeeDomainPassword As String, ByVal CusReceiptBillPaymentMethodID As String, ByVal CusAdjustmentAccountNo As String, ByVal IsIncludeInsurance As String, ByVal AcStockIDInsurance As String, ByVal AcStockUOMIDInsurance As String, ByVal IsIncludeShopeeVIP As String, ByVal AcStockIDShopeeVIP As String, ByVal AcStockUOMIDShopeeVIP As String, ByVal IsIncludeImportDuty As String, ByVal AcStockIDImportDuty As String, ByVal AcStockUOMIDImportDuty As String, ByVal IsIncludeOtherCharges As String, ByVal SHP_CusCreditNotePrefixSetting As String, ByVal SHP_CusCreditNoteDocumentPrefix As String, ByVal IsLockGenerateCusCreditNote As String, ByVal SHP_GenerateCusCreditNoteFromDate As Date, ByVal SHP_CreditNoteGeneratedFromDays As Integer) As AcShopeeStoreRow
            Dim rowAcShopeeStoreRow As AcShopeeStoreRow = CType(Me.NewRow,AcShopeeStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcShopeeStoreID, AcShopeeStoreDesc, AcCompanyID, IsActive, ShopeePartnerID, ShopeePartnerKey, ShopeeShopID, ShopeeShopName, ShopeeShopDescription, ShopeeShopCountry, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsAutoDownloadProducts, IsAutoDownloadOrders, SHP_DownloadFromDate, AcCustomerID, IsMatchWithStockID, IsMatchWithBarcode, IsIncludeShippingFee, IsLockGenerateCusInvoice, IsGenerateCusInvoiceforOpen, IsGenerateCusInvoiceforCompleted, SHP_CusInvoicePrefixSetting, SHP_CusInvoiceDocumentPrefix, SHP_GenerateCusInvoiceFromDate, AcLocationID, AcStockIDShipping, AcStockUOMIDShipping, AcStockIDVoucher, AcStockUOMIDVoucher, AcStockIDCoin, AcStockUOMIDCoin, AcStockIDCreditCard, AcStockUOMIDCreditCard, IsIncludeVoucher, IsAutoSyncQuantity, AutoSyncQuantitySelection, LastSyncDate, SHP_OrderDownloadFromDays, SHP_InvoiceGeneratedFromDays, ShopeeExpireTime, SHP_EffectiveDate, ShopeeAccessToken, RefreshToken, RefreshTokenDateGenerated, RefreshTokenDateExpire, AccessTokenExpireIn, AccessTokenDateGenerated, AccessTokenDateExpiry, ShopeeAuthorizeCode, ShopeeAPIURL, SHP_status, SHP_is_sip, SHP_is_cb, SHP_is_cnsc, SHP_request_id, SHP_auth_time, SHP_shop_cbsc, SHP_mtsku_upgraded_status, OrderDownloadAsyncLimit, IsIncludePlatformVoucher, AcStockIDPlatformVoucher, AcStockUOMIDPlatformVoucher, IsIncludeCoin, IsIncludeCreditCard, IsIncludeProductProtection, AcStockIDProductProtection, AcStockUOMIDProductProtection, ShopeePartnerKeyDateExpire, ShopeeDomainURL, ShopeeDomainUsername, ShopeeDomainPassword, CusReceiptBillPaymentMethodID, CusAdjustmentAccountNo, IsIncludeInsurance, AcStockIDInsurance, AcStockUOMIDInsurance, IsIncludeShopeeVIP, AcStockIDShopeeVIP, AcStockUOMIDShopeeVIP, IsIncludeImportDuty, AcStockIDImportDuty, AcStockUOMIDImportDuty, IsIncludeOtherCharges, SHP_CusCreditNotePrefixSetting, SHP_CusCreditNoteDocumentPrefix, IsLockGenerateCusCreditNote, SHP_GenerateCusCreditNoteFromDate, SHP_CreditNoteGeneratedFromDays}
            rowAcShopeeStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShopeeStoreRow)
            Return rowAcShopeeStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcShopeeStoreID(ByVal AcShopeeStoreID As String) As AcShopeeStoreRow
            Return CType(Me.Rows.Find(New Object() {AcShopeeStoreID}),AcShopeeStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShopeeStoreDataTable = CType(MyBase.Clone,AcShopeeStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShopeeStoreDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcShopeeStoreID = MyBase.Columns("AcShopeeStoreID")
            Me.columnAcShopeeStoreDesc = MyBase.Columns("AcShopeeStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnShopeePartnerID = MyBase.Columns("ShopeePartnerID")
            Me.columnShopeePartnerKey = MyBase.Columns("ShopeePartnerKey")
            Me.columnShopeeShopID = MyBase.Columns("ShopeeShopID")
            Me.columnShopeeShopName = MyBase.Columns("ShopeeShopName")
            Me.columnShopeeShopDescription = MyBase.Columns("ShopeeShopDescription")
            Me.columnShopeeShopCountry = MyBase.Columns("ShopeeShopCountry")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsAutoDownloadProducts = MyBase.Columns("IsAutoDownloadProducts")
            Me.columnIsAutoDownloadOrders = MyBase.Columns("IsAutoDownloadOrders")
            Me.columnSHP_DownloadFromDate = MyBase.Columns("SHP_DownloadFromDate")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnIsMatchWithStockID = MyBase.Columns("IsMatchWithStockID")
            Me.columnIsMatchWithBarcode = MyBase.Columns("IsMatchWithBarcode")
            Me.columnIsIncludeShippingFee = MyBase.Columns("IsIncludeShippingFee")
            Me.columnIsLockGenerateCusInvoice = MyBase.Columns("IsLockGenerateCusInvoice")
            Me.columnIsGenerateCusInvoiceforOpen = MyBase.Columns("IsGenerateCusInvoiceforOpen")
            Me.columnIsGenerateCusInvoiceforCompleted = MyBase.Columns("IsGenerateCusInvoiceforCompleted")
            Me.columnSHP_CusInvoicePrefixSetting = MyBase.Columns("SHP_CusInvoicePrefixSetting")
            Me.columnSHP_CusInvoiceDocumentPrefix = MyBase.Columns("SHP_CusInvoiceDocumentPrefix")
            Me.columnSHP_GenerateCusInvoiceFromDate = MyBase.Columns("SHP_GenerateCusInvoiceFromDate")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnAcStockIDVoucher = MyBase.Columns("AcStockIDVoucher")
            Me.columnAcStockUOMIDVoucher = MyBase.Columns("AcStockUOMIDVoucher")
            Me.columnAcStockIDCoin = MyBase.Columns("AcStockIDCoin")
            Me.columnAcStockUOMIDCoin = MyBase.Columns("AcStockUOMIDCoin")
            Me.columnAcStockIDCreditCard = MyBase.Columns("AcStockIDCreditCard")
            Me.columnAcStockUOMIDCreditCard = MyBase.Columns("AcStockUOMIDCreditCard")
            Me.columnIsIncludeVoucher = MyBase.Columns("IsIncludeVoucher")
            Me.columnIsAutoSyncQuantity = MyBase.Columns("IsAutoSyncQuantity")
            Me.columnAutoSyncQuantitySelection = MyBase.Columns("AutoSyncQuantitySelection")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
            Me.columnSHP_OrderDownloadFromDays = MyBase.Columns("SHP_OrderDownloadFromDays")
            Me.columnSHP_InvoiceGeneratedFromDays = MyBase.Columns("SHP_InvoiceGeneratedFromDays")
            Me.columnShopeeExpireTime = MyBase.Columns("ShopeeExpireTime")
            Me.columnSHP_EffectiveDate = MyBase.Columns("SHP_EffectiveDate")
            Me.columnShopeeAccessToken = MyBase.Columns("ShopeeAccessToken")
            Me.columnRefreshToken = MyBase.Columns("RefreshToken")
            Me.columnRefreshTokenDateGenerated = MyBase.Columns("RefreshTokenDateGenerated")
            Me.columnRefreshTokenDateExpire = MyBase.Columns("RefreshTokenDateExpire")
            Me.columnAccessTokenExpireIn = MyBase.Columns("AccessTokenExpireIn")
            Me.columnAccessTokenDateGenerated = MyBase.Columns("AccessTokenDateGenerated")
            Me.columnAccessTokenDateExpiry = MyBase.Columns("AccessTokenDateExpiry")
            Me.columnShopeeAuthorizeCode = MyBase.Columns("ShopeeAuthorizeCode")
            Me.columnShopeeAPIURL = MyBase.Columns("ShopeeAPIURL")
            Me.columnSHP_status = MyBase.Columns("SHP_Status")
            Me.columnSHP_is_sip = MyBase.Columns("SHP_Is_SIP")
            Me.columnSHP_is_cb = MyBase.Columns("SHP_Is_CB")
            Me.columnSHP_is_cnsc = MyBase.Columns("SHP_Is_CNSC")
            Me.columnSHP_request_id = MyBase.Columns("SHP_Request_ID")
            Me.columnSHP_auth_time = MyBase.Columns("SHP_Auth_Time")
            Me.columnSHP_shop_cbsc = MyBase.Columns("SHP_Shop_CBSC")
            Me.columnSHP_mtsku_upgraded_status = MyBase.Columns("SHP_MTSKU_Upgraded_Status")
            Me.columnOrderDownloadAsyncLimit = MyBase.Columns("OrderDownloadAsyncLimit")
            Me.columnIsIncludePlatformVoucher = MyBase.Columns("IsIncludePlatformVoucher")
            Me.columnAcStockIDPlatformVoucher = MyBase.Columns("AcStockIDPlatformVoucher")
            Me.columnAcStockUOMIDPlatformVoucher = MyBase.Columns("AcStockUOMIDPlatformVoucher")
            Me.columnIsIncludeCoin = MyBase.Columns("IsIncludeCoin")
            Me.columnIsIncludeCreditCard = MyBase.Columns("IsIncludeCreditCard")
            Me.columnIsIncludeProductProtection = MyBase.Columns("IsIncludeProductProtection")
            Me.columnAcStockIDProductProtection = MyBase.Columns("AcStockIDProductProtection")
            Me.columnAcStockUOMIDProductProtection = MyBase.Columns("AcStockUOMIDProductProtection")
            Me.columnShopeePartnerKeyDateExpire = MyBase.Columns("ShopeePartnerKeyDateExpire")
            Me.columnShopeeDomainURL = MyBase.Columns("ShopeeDomainURL")
            Me.columnShopeeDomainUsername = MyBase.Columns("ShopeeDomainUsername")
            Me.columnShopeeDomainPassword = MyBase.Columns("ShopeeDomainPassword")
            Me.columnCusReceiptBillPaymentMethodID = MyBase.Columns("CusReceiptBillPaymentMethodID")
            Me.columnCusAdjustmentAccountNo = MyBase.Columns("CusAdjustmentAccountNo")
            Me.columnIsIncludeInsurance = MyBase.Columns("IsIncludeInsurance")
            Me.columnAcStockIDInsurance = MyBase.Columns("AcStockIDInsurance")
            Me.columnAcStockUOMIDInsurance = MyBase.Columns("AcStockUOMIDInsurance")
            Me.columnIsIncludeShopeeVIP = MyBase.Columns("IsIncludeShopeeVIP")
            Me.columnAcStockIDShopeeVIP = MyBase.Columns("AcStockIDShopeeVIP")
            Me.columnAcStockUOMIDShopeeVIP = MyBase.Columns("AcStockUOMIDShopeeVIP")
            Me.columnIsIncludeImportDuty = MyBase.Columns("IsIncludeImportDuty")
            Me.columnAcStockIDImportDuty = MyBase.Columns("AcStockIDImportDuty")
            Me.columnAcStockUOMIDImportDuty = MyBase.Columns("AcStockUOMIDImportDuty")
            Me.columnIsIncludeOtherCharges = MyBase.Columns("IsIncludeOtherCharges")
            Me.columnSHP_CusCreditNotePrefixSetting = MyBase.Columns("SHP_CusCreditNotePrefixSetting")
            Me.columnSHP_CusCreditNoteDocumentPrefix = MyBase.Columns("SHP_CusCreditNoteDocumentPrefix")
            Me.columnIsLockGenerateCusCreditNote = MyBase.Columns("IsLockGenerateCusCreditNote")
            Me.columnSHP_GenerateCusCreditNoteFromDate = MyBase.Columns("SHP_GenerateCusCreditNoteFromDate")
            Me.columnSHP_CreditNoteGeneratedFromDays = MyBase.Columns("SHP_CreditNoteGeneratedFromDays")
        End Sub
        
    End Class
    
End Class

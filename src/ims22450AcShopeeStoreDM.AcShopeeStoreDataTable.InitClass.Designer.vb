Option Strict Off
Option Explicit On

Partial Public Class ims22450AcShopeeStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopeeStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopeeStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShopeeStoreID = New Global.System.Data.DataColumn("AcShopeeStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopeeStoreID)
            Me.columnAcShopeeStoreDesc = New Global.System.Data.DataColumn("AcShopeeStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopeeStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnShopeePartnerID = New Global.System.Data.DataColumn("ShopeePartnerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeePartnerID)
            Me.columnShopeePartnerKey = New Global.System.Data.DataColumn("ShopeePartnerKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeePartnerKey)
            Me.columnShopeeShopID = New Global.System.Data.DataColumn("ShopeeShopID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeShopID)
            Me.columnShopeeShopName = New Global.System.Data.DataColumn("ShopeeShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeShopName)
            Me.columnShopeeShopDescription = New Global.System.Data.DataColumn("ShopeeShopDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeShopDescription)
            Me.columnShopeeShopCountry = New Global.System.Data.DataColumn("ShopeeShopCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeShopCountry)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnIsAutoDownloadProducts = New Global.System.Data.DataColumn("IsAutoDownloadProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadProducts)
            Me.columnIsAutoDownloadOrders = New Global.System.Data.DataColumn("IsAutoDownloadOrders", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadOrders)
            Me.columnSHP_DownloadFromDate = New Global.System.Data.DataColumn("SHP_DownloadFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_DownloadFromDate)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnIsMatchWithStockID = New Global.System.Data.DataColumn("IsMatchWithStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithStockID)
            Me.columnIsMatchWithBarcode = New Global.System.Data.DataColumn("IsMatchWithBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithBarcode)
            Me.columnIsIncludeShippingFee = New Global.System.Data.DataColumn("IsIncludeShippingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeShippingFee)
            Me.columnIsLockGenerateCusInvoice = New Global.System.Data.DataColumn("IsLockGenerateCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLockGenerateCusInvoice)
            Me.columnIsGenerateCusInvoiceforOpen = New Global.System.Data.DataColumn("IsGenerateCusInvoiceforOpen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoiceforOpen)
            Me.columnIsGenerateCusInvoiceforCompleted = New Global.System.Data.DataColumn("IsGenerateCusInvoiceforCompleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoiceforCompleted)
            Me.columnSHP_CusInvoicePrefixSetting = New Global.System.Data.DataColumn("SHP_CusInvoicePrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CusInvoicePrefixSetting)
            Me.columnSHP_CusInvoiceDocumentPrefix = New Global.System.Data.DataColumn("SHP_CusInvoiceDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CusInvoiceDocumentPrefix)
            Me.columnSHP_GenerateCusInvoiceFromDate = New Global.System.Data.DataColumn("SHP_GenerateCusInvoiceFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_GenerateCusInvoiceFromDate)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnAcStockIDVoucher = New Global.System.Data.DataColumn("AcStockIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDVoucher)
            Me.columnAcStockUOMIDVoucher = New Global.System.Data.DataColumn("AcStockUOMIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDVoucher)
            Me.columnAcStockIDCoin = New Global.System.Data.DataColumn("AcStockIDCoin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDCoin)
            Me.columnAcStockUOMIDCoin = New Global.System.Data.DataColumn("AcStockUOMIDCoin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDCoin)
            Me.columnAcStockIDCreditCard = New Global.System.Data.DataColumn("AcStockIDCreditCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDCreditCard)
            Me.columnAcStockUOMIDCreditCard = New Global.System.Data.DataColumn("AcStockUOMIDCreditCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDCreditCard)
            Me.columnIsIncludeVoucher = New Global.System.Data.DataColumn("IsIncludeVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeVoucher)
            Me.columnIsAutoSyncQuantity = New Global.System.Data.DataColumn("IsAutoSyncQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoSyncQuantity)
            Me.columnAutoSyncQuantitySelection = New Global.System.Data.DataColumn("AutoSyncQuantitySelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSyncQuantitySelection)
            Me.columnLastSyncDate = New Global.System.Data.DataColumn("LastSyncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDate)
            Me.columnSHP_OrderDownloadFromDays = New Global.System.Data.DataColumn("SHP_OrderDownloadFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_OrderDownloadFromDays)
            Me.columnSHP_InvoiceGeneratedFromDays = New Global.System.Data.DataColumn("SHP_InvoiceGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_InvoiceGeneratedFromDays)
            Me.columnShopeeExpireTime = New Global.System.Data.DataColumn("ShopeeExpireTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeExpireTime)
            Me.columnSHP_EffectiveDate = New Global.System.Data.DataColumn("SHP_EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_EffectiveDate)
            Me.columnShopeeAccessToken = New Global.System.Data.DataColumn("ShopeeAccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeAccessToken)
            Me.columnRefreshToken = New Global.System.Data.DataColumn("RefreshToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshToken)
            Me.columnRefreshTokenDateGenerated = New Global.System.Data.DataColumn("RefreshTokenDateGenerated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshTokenDateGenerated)
            Me.columnRefreshTokenDateExpire = New Global.System.Data.DataColumn("RefreshTokenDateExpire", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshTokenDateExpire)
            Me.columnAccessTokenExpireIn = New Global.System.Data.DataColumn("AccessTokenExpireIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenExpireIn)
            Me.columnAccessTokenDateGenerated = New Global.System.Data.DataColumn("AccessTokenDateGenerated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenDateGenerated)
            Me.columnAccessTokenDateExpiry = New Global.System.Data.DataColumn("AccessTokenDateExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenDateExpiry)
            Me.columnShopeeAuthorizeCode = New Global.System.Data.DataColumn("ShopeeAuthorizeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeAuthorizeCode)
            Me.columnShopeeAPIURL = New Global.System.Data.DataColumn("ShopeeAPIURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeAPIURL)
            Me.columnSHP_status = New Global.System.Data.DataColumn("SHP_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_status.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_status")
            Me.columnSHP_status.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_statusColumn")
            Me.columnSHP_status.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_status")
            Me.columnSHP_status.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Status")
            MyBase.Columns.Add(Me.columnSHP_status)
            Me.columnSHP_is_sip = New Global.System.Data.DataColumn("SHP_Is_SIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_is_sip.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_is_sip")
            Me.columnSHP_is_sip.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_is_sipColumn")
            Me.columnSHP_is_sip.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_is_sip")
            Me.columnSHP_is_sip.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Is_SIP")
            MyBase.Columns.Add(Me.columnSHP_is_sip)
            Me.columnSHP_is_cb = New Global.System.Data.DataColumn("SHP_Is_CB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_is_cb.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_is_cb")
            Me.columnSHP_is_cb.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_is_cbColumn")
            Me.columnSHP_is_cb.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_is_cb")
            Me.columnSHP_is_cb.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Is_CB")
            MyBase.Columns.Add(Me.columnSHP_is_cb)
            Me.columnSHP_is_cnsc = New Global.System.Data.DataColumn("SHP_Is_CNSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_is_cnsc.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_is_cnsc")
            Me.columnSHP_is_cnsc.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_is_cnscColumn")
            Me.columnSHP_is_cnsc.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_is_cnsc")
            Me.columnSHP_is_cnsc.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Is_CNSC")
            MyBase.Columns.Add(Me.columnSHP_is_cnsc)
            Me.columnSHP_request_id = New Global.System.Data.DataColumn("SHP_Request_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_request_id.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_request_id")
            Me.columnSHP_request_id.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_request_idColumn")
            Me.columnSHP_request_id.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_request_id")
            Me.columnSHP_request_id.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Request_ID")
            MyBase.Columns.Add(Me.columnSHP_request_id)
            Me.columnSHP_auth_time = New Global.System.Data.DataColumn("SHP_Auth_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_auth_time.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_auth_time")
            Me.columnSHP_auth_time.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_auth_timeColumn")
            Me.columnSHP_auth_time.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_auth_time")
            Me.columnSHP_auth_time.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Auth_Time")
            MyBase.Columns.Add(Me.columnSHP_auth_time)
            Me.columnSHP_shop_cbsc = New Global.System.Data.DataColumn("SHP_Shop_CBSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_shop_cbsc.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_shop_cbsc")
            Me.columnSHP_shop_cbsc.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_shop_cbscColumn")
            Me.columnSHP_shop_cbsc.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_shop_cbsc")
            Me.columnSHP_shop_cbsc.ExtendedProperties.Add("Generator_UserColumnName", "SHP_Shop_CBSC")
            MyBase.Columns.Add(Me.columnSHP_shop_cbsc)
            Me.columnSHP_mtsku_upgraded_status = New Global.System.Data.DataColumn("SHP_MTSKU_Upgraded_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSHP_mtsku_upgraded_status.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "SHP_mtsku_upgraded_status")
            Me.columnSHP_mtsku_upgraded_status.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "SHP_mtsku_upgraded_statusColumn")
            Me.columnSHP_mtsku_upgraded_status.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSHP_mtsku_upgraded_status")
            Me.columnSHP_mtsku_upgraded_status.ExtendedProperties.Add("Generator_UserColumnName", "SHP_MTSKU_Upgraded_Status")
            MyBase.Columns.Add(Me.columnSHP_mtsku_upgraded_status)
            Me.columnOrderDownloadAsyncLimit = New Global.System.Data.DataColumn("OrderDownloadAsyncLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDownloadAsyncLimit)
            Me.columnIsIncludePlatformVoucher = New Global.System.Data.DataColumn("IsIncludePlatformVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludePlatformVoucher)
            Me.columnAcStockIDPlatformVoucher = New Global.System.Data.DataColumn("AcStockIDPlatformVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDPlatformVoucher)
            Me.columnAcStockUOMIDPlatformVoucher = New Global.System.Data.DataColumn("AcStockUOMIDPlatformVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDPlatformVoucher)
            Me.columnIsIncludeCoin = New Global.System.Data.DataColumn("IsIncludeCoin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeCoin)
            Me.columnIsIncludeCreditCard = New Global.System.Data.DataColumn("IsIncludeCreditCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeCreditCard)
            Me.columnIsIncludeProductProtection = New Global.System.Data.DataColumn("IsIncludeProductProtection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeProductProtection)
            Me.columnAcStockIDProductProtection = New Global.System.Data.DataColumn("AcStockIDProductProtection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDProductProtection)
            Me.columnAcStockUOMIDProductProtection = New Global.System.Data.DataColumn("AcStockUOMIDProductProtection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDProductProtection)
            Me.columnShopeePartnerKeyDateExpire = New Global.System.Data.DataColumn("ShopeePartnerKeyDateExpire", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeePartnerKeyDateExpire)
            Me.columnShopeeDomainURL = New Global.System.Data.DataColumn("ShopeeDomainURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeDomainURL)
            Me.columnShopeeDomainUsername = New Global.System.Data.DataColumn("ShopeeDomainUsername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeDomainUsername)
            Me.columnShopeeDomainPassword = New Global.System.Data.DataColumn("ShopeeDomainPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopeeDomainPassword)
            Me.columnCusReceiptBillPaymentMethodID = New Global.System.Data.DataColumn("CusReceiptBillPaymentMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusReceiptBillPaymentMethodID)
            Me.columnCusAdjustmentAccountNo = New Global.System.Data.DataColumn("CusAdjustmentAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusAdjustmentAccountNo)
            Me.columnIsIncludeInsurance = New Global.System.Data.DataColumn("IsIncludeInsurance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeInsurance)
            Me.columnAcStockIDInsurance = New Global.System.Data.DataColumn("AcStockIDInsurance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDInsurance)
            Me.columnAcStockUOMIDInsurance = New Global.System.Data.DataColumn("AcStockUOMIDInsurance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDInsurance)
            Me.columnIsIncludeShopeeVIP = New Global.System.Data.DataColumn("IsIncludeShopeeVIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeShopeeVIP)
            Me.columnAcStockIDShopeeVIP = New Global.System.Data.DataColumn("AcStockIDShopeeVIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShopeeVIP)
            Me.columnAcStockUOMIDShopeeVIP = New Global.System.Data.DataColumn("AcStockUOMIDShopeeVIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShopeeVIP)
            Me.columnIsIncludeImportDuty = New Global.System.Data.DataColumn("IsIncludeImportDuty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeImportDuty)
            Me.columnAcStockIDImportDuty = New Global.System.Data.DataColumn("AcStockIDImportDuty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDImportDuty)
            Me.columnAcStockUOMIDImportDuty = New Global.System.Data.DataColumn("AcStockUOMIDImportDuty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDImportDuty)
            Me.columnIsIncludeOtherCharges = New Global.System.Data.DataColumn("IsIncludeOtherCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeOtherCharges)
            Me.columnSHP_CusCreditNotePrefixSetting = New Global.System.Data.DataColumn("SHP_CusCreditNotePrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CusCreditNotePrefixSetting)
            Me.columnSHP_CusCreditNoteDocumentPrefix = New Global.System.Data.DataColumn("SHP_CusCreditNoteDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CusCreditNoteDocumentPrefix)
            Me.columnIsLockGenerateCusCreditNote = New Global.System.Data.DataColumn("IsLockGenerateCusCreditNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLockGenerateCusCreditNote)
            Me.columnSHP_GenerateCusCreditNoteFromDate = New Global.System.Data.DataColumn("SHP_GenerateCusCreditNoteFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_GenerateCusCreditNoteFromDate)
            Me.columnSHP_CreditNoteGeneratedFromDays = New Global.System.Data.DataColumn("SHP_CreditNoteGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CreditNoteGeneratedFromDays)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShopeeStore", New Global.System.Data.DataColumn() {Me.columnAcShopeeStoreID}, true))
            Me.columnAcShopeeStoreID.AllowDBNull = false
            Me.columnAcShopeeStoreID.Unique = true
            Me.columnAcShopeeStoreID.Caption = "Store ID"
            Me.columnAcShopeeStoreID.MaxLength = 40
            Me.columnAcShopeeStoreDesc.AllowDBNull = false
            Me.columnAcShopeeStoreDesc.Caption = "Description"
            Me.columnAcShopeeStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnShopeePartnerID.AllowDBNull = false
            Me.columnShopeePartnerID.Caption = "Partner ID"
            Me.columnShopeePartnerID.MaxLength = 20
            Me.columnShopeePartnerKey.AllowDBNull = false
            Me.columnShopeePartnerKey.Caption = "Partner Key"
            Me.columnShopeePartnerKey.MaxLength = 300
            Me.columnShopeeShopID.Caption = "Shop ID (Shopee)"
            Me.columnShopeeShopID.MaxLength = 20
            Me.columnShopeeShopName.Caption = "Shop Name (Shopee)"
            Me.columnShopeeShopName.MaxLength = 100
            Me.columnShopeeShopDescription.Caption = "Shop Description (Shopee)"
            Me.columnShopeeShopCountry.Caption = "Shop Country (Shopee)"
            Me.columnShopeeShopCountry.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnIsAutoDownloadProducts.Caption = "Auto Download Products"
            Me.columnIsAutoDownloadProducts.MaxLength = 1
            Me.columnIsAutoDownloadOrders.Caption = "Auto Download Orders"
            Me.columnIsAutoDownloadOrders.MaxLength = 1
            Me.columnSHP_DownloadFromDate.Caption = "Download From Date"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnIsMatchWithStockID.MaxLength = 1
            Me.columnIsMatchWithBarcode.MaxLength = 1
            Me.columnIsIncludeShippingFee.MaxLength = 1
            Me.columnIsLockGenerateCusInvoice.MaxLength = 1
            Me.columnIsGenerateCusInvoiceforOpen.MaxLength = 1
            Me.columnIsGenerateCusInvoiceforCompleted.MaxLength = 1
            Me.columnSHP_CusInvoicePrefixSetting.MaxLength = 20
            Me.columnSHP_CusInvoiceDocumentPrefix.MaxLength = 10
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcStockIDShipping.MaxLength = 40
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnAcStockIDVoucher.MaxLength = 40
            Me.columnAcStockUOMIDVoucher.MaxLength = 20
            Me.columnAcStockIDCoin.MaxLength = 40
            Me.columnAcStockUOMIDCoin.MaxLength = 20
            Me.columnAcStockIDCreditCard.MaxLength = 40
            Me.columnAcStockUOMIDCreditCard.MaxLength = 20
            Me.columnIsIncludeVoucher.MaxLength = 1
            Me.columnIsAutoSyncQuantity.MaxLength = 1
            Me.columnAutoSyncQuantitySelection.MaxLength = 20
            Me.columnLastSyncDate.AllowDBNull = false
            Me.columnSHP_OrderDownloadFromDays.AllowDBNull = false
            Me.columnSHP_InvoiceGeneratedFromDays.AllowDBNull = false
            Me.columnSHP_EffectiveDate.Caption = "EffectiveDate"
            Me.columnShopeeAccessToken.MaxLength = 300
            Me.columnRefreshToken.MaxLength = 300
            Me.columnAccessTokenExpireIn.AllowDBNull = false
            Me.columnShopeeAuthorizeCode.MaxLength = 300
            Me.columnShopeeAPIURL.MaxLength = 300
            Me.columnSHP_status.MaxLength = 10
            Me.columnSHP_is_sip.MaxLength = 1
            Me.columnSHP_is_cb.MaxLength = 1
            Me.columnSHP_is_cnsc.MaxLength = 1
            Me.columnSHP_request_id.MaxLength = 100
            Me.columnSHP_shop_cbsc.MaxLength = 10
            Me.columnSHP_mtsku_upgraded_status.MaxLength = 10
            Me.columnIsIncludeCoin.MaxLength = 1
            Me.columnIsIncludeCreditCard.MaxLength = 1
            Me.columnIsIncludeProductProtection.MaxLength = 1
            Me.columnShopeePartnerKeyDateExpire.AllowDBNull = false
            Me.columnCusReceiptBillPaymentMethodID.Caption = "Receipt Payment Method ID"
            Me.columnCusReceiptBillPaymentMethodID.MaxLength = 20
            Me.columnCusAdjustmentAccountNo.Caption = "Adjustment Account No"
            Me.columnCusAdjustmentAccountNo.MaxLength = 20
            Me.columnIsIncludeInsurance.MaxLength = 1
            Me.columnIsIncludeShopeeVIP.MaxLength = 1
            Me.columnIsIncludeImportDuty.MaxLength = 1
            Me.columnIsIncludeOtherCharges.MaxLength = 1
            Me.columnSHP_CusCreditNotePrefixSetting.MaxLength = 20
            Me.columnSHP_CusCreditNoteDocumentPrefix.MaxLength = 20
            Me.columnIsLockGenerateCusCreditNote.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcShopeeStoreRow() As AcShopeeStoreRow
            Return CType(Me.NewRow,AcShopeeStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShopeeStoreRow(builder)
        End Function
        
    End Class
    
End Class

Partial Public Class ims22330AcShopifyStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShopifyStoreID = New Global.System.Data.DataColumn("AcShopifyStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyStoreID)
            Me.columnAcShopifyStoreDesc = New Global.System.Data.DataColumn("AcShopifyStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnShopifyURL = New Global.System.Data.DataColumn("ShopifyURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyURL)
            Me.columnShopifyAPIKey = New Global.System.Data.DataColumn("ShopifyAPIKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPIKey)
            Me.columnShopifyAPIPassword = New Global.System.Data.DataColumn("ShopifyAPIPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPIPassword)
            Me.columnShopifyAPISharedSecret = New Global.System.Data.DataColumn("ShopifyAPISharedSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPISharedSecret)
            Me.columnShopifyAddress1 = New Global.System.Data.DataColumn("ShopifyAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAddress1)
            Me.columnShopifyAddress2 = New Global.System.Data.DataColumn("ShopifyAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAddress2)
            Me.columnShopifyCity = New Global.System.Data.DataColumn("ShopifyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCity)
            Me.columnShopifyCountry = New Global.System.Data.DataColumn("ShopifyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountry)
            Me.columnShopifyCountryCode = New Global.System.Data.DataColumn("ShopifyCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountryCode)
            Me.columnShopifyCountryName = New Global.System.Data.DataColumn("ShopifyCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountryName)
            Me.columnShopifyCreatedAt = New Global.System.Data.DataColumn("ShopifyCreatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCreatedAt)
            Me.columnShopifyUpdatedAt = New Global.System.Data.DataColumn("ShopifyUpdatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyUpdatedAt)
            Me.columnShopifyCustomerEmail = New Global.System.Data.DataColumn("ShopifyCustomerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCustomerEmail)
            Me.columnShopifyCurrency = New Global.System.Data.DataColumn("ShopifyCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCurrency)
            Me.columnShopifyDomain = New Global.System.Data.DataColumn("ShopifyDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyDomain)
            Me.columnShopifyEmail = New Global.System.Data.DataColumn("ShopifyEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyEmail)
            Me.columnShopifyGoogleAppsDomain = New Global.System.Data.DataColumn("ShopifyGoogleAppsDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyGoogleAppsDomain)
            Me.columnShopifyGoogleAppsLoginEnabled = New Global.System.Data.DataColumn("ShopifyGoogleAppsLoginEnabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyGoogleAppsLoginEnabled)
            Me.columnShopifyID = New Global.System.Data.DataColumn("ShopifyID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyID)
            Me.columnShopifyLatitude = New Global.System.Data.DataColumn("ShopifyLatitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLatitude)
            Me.columnShopifyLongitude = New Global.System.Data.DataColumn("ShopifyLongitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLongitude)
            Me.columnShopifyMoneyFormat = New Global.System.Data.DataColumn("ShopifyMoneyFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMoneyFormat)
            Me.columnShopifyMoneyWithCurrencyFormat = New Global.System.Data.DataColumn("ShopifyMoneyWithCurrencyFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMoneyWithCurrencyFormat)
            Me.columnShopifyMyShopifyDomain = New Global.System.Data.DataColumn("ShopifyMyShopifyDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMyShopifyDomain)
            Me.columnShopifyName = New Global.System.Data.DataColumn("ShopifyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyName)
            Me.columnShopifyPlanName = New Global.System.Data.DataColumn("ShopifyPlanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPlanName)
            Me.columnShopifyHasDiscounts = New Global.System.Data.DataColumn("ShopifyHasDiscounts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHasDiscounts)
            Me.columnShopifyHasGiftCards = New Global.System.Data.DataColumn("ShopifyHasGiftCards", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHasGiftCards)
            Me.columnShopifyPlanDisplayName = New Global.System.Data.DataColumn("ShopifyPlanDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPlanDisplayName)
            Me.columnShopifyPasswordEnabled = New Global.System.Data.DataColumn("ShopifyPasswordEnabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPasswordEnabled)
            Me.columnShopifyPhone = New Global.System.Data.DataColumn("ShopifyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPhone)
            Me.columnShopifyPrimaryLocale = New Global.System.Data.DataColumn("ShopifyPrimaryLocale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPrimaryLocale)
            Me.columnShopifyProvince = New Global.System.Data.DataColumn("ShopifyProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProvince)
            Me.columnShopifyProvinceCode = New Global.System.Data.DataColumn("ShopifyProvinceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProvinceCode)
            Me.columnShopifyShopOwner = New Global.System.Data.DataColumn("ShopifyShopOwner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyShopOwner)
            Me.columnShopifySource = New Global.System.Data.DataColumn("ShopifySource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifySource)
            Me.columnShopifyForceSSL = New Global.System.Data.DataColumn("ShopifyForceSSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyForceSSL)
            Me.columnShopifyTaxShipping = New Global.System.Data.DataColumn("ShopifyTaxShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTaxShipping)
            Me.columnShopifyTaxesIncluded = New Global.System.Data.DataColumn("ShopifyTaxesIncluded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTaxesIncluded)
            Me.columnShopifyCountyTaxes = New Global.System.Data.DataColumn("ShopifyCountyTaxes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountyTaxes)
            Me.columnShopifyTimeZone = New Global.System.Data.DataColumn("ShopifyTimeZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTimeZone)
            Me.columnShopifyIANATimeZone = New Global.System.Data.DataColumn("ShopifyIANATimeZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyIANATimeZone)
            Me.columnShopifyZip = New Global.System.Data.DataColumn("ShopifyZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyZip)
            Me.columnShopifyHasStoreFront = New Global.System.Data.DataColumn("ShopifyHasStoreFront", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHasStoreFront)
            Me.columnShopifySetupRequired = New Global.System.Data.DataColumn("ShopifySetupRequired", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifySetupRequired)
            Me.columnSyncProductPriceCode = New Global.System.Data.DataColumn("SyncProductPriceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductPriceCode)
            Me.columnSyncProductType = New Global.System.Data.DataColumn("SyncProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductType)
            Me.columnSyncProductVendor = New Global.System.Data.DataColumn("SyncProductVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductVendor)
            Me.columnSyncProductTitle = New Global.System.Data.DataColumn("SyncProductTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductTitle)
            Me.columnSyncProductSKU = New Global.System.Data.DataColumn("SyncProductSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductSKU)
            Me.columnSyncProductBarcode = New Global.System.Data.DataColumn("SyncProductBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductBarcode)
            Me.columnSyncProductImageIfNew = New Global.System.Data.DataColumn("SyncProductImageIfNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductImageIfNew)
            Me.columnSyncProductQuantity = New Global.System.Data.DataColumn("SyncProductQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductQuantity)
            Me.columnSyncProductRequiresShipping = New Global.System.Data.DataColumn("SyncProductRequiresShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductRequiresShipping)
            Me.columnSyncProductInventoryManagement = New Global.System.Data.DataColumn("SyncProductInventoryManagement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductInventoryManagement)
            Me.columnSyncProductInventoryPolicy = New Global.System.Data.DataColumn("SyncProductInventoryPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductInventoryPolicy)
            Me.columnSyncProductWeightUnit = New Global.System.Data.DataColumn("SyncProductWeightUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductWeightUnit)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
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
            Me.columnShopifyClientID = New Global.System.Data.DataColumn("ShopifyClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyClientID)
            Me.columnShopifyClientSecret = New Global.System.Data.DataColumn("ShopifyClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyClientSecret)
            Me.columnShopifyAccessToken = New Global.System.Data.DataColumn("ShopifyAccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAccessToken)
            Me.columnAccessTokenDateGenerated = New Global.System.Data.DataColumn("AccessTokenDateGenerated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenDateGenerated)
            Me.columnAccessTokenDateExpiry = New Global.System.Data.DataColumn("AccessTokenDateExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenDateExpiry)
            Me.columnAccessTokenScope = New Global.System.Data.DataColumn("AccessTokenScope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenScope)
            Me.columnShopifyAPIVersion = New Global.System.Data.DataColumn("ShopifyAPIVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPIVersion)
            Me.columnShopifyLastServedAPIVersion = New Global.System.Data.DataColumn("ShopifyLastServedAPIVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLastServedAPIVersion)
            Me.columnShopifyLocationGID = New Global.System.Data.DataColumn("ShopifyLocationGID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLocationGID)
            Me.columnShopifyLocationName = New Global.System.Data.DataColumn("ShopifyLocationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLocationName)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnSHP_EffectiveDate = New Global.System.Data.DataColumn("SHP_EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_EffectiveDate)
            Me.columnIsAutoDownloadProducts = New Global.System.Data.DataColumn("IsAutoDownloadProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadProducts)
            Me.columnIsMatchWithStockID = New Global.System.Data.DataColumn("IsMatchWithStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithStockID)
            Me.columnIsMatchWithBarcode = New Global.System.Data.DataColumn("IsMatchWithBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithBarcode)
            Me.columnSHP_LastProductSyncUpdatedAtUTC = New Global.System.Data.DataColumn("SHP_LastProductSyncUpdatedAtUTC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_LastProductSyncUpdatedAtUTC)
            Me.columnIsAutoDownloadOrders = New Global.System.Data.DataColumn("IsAutoDownloadOrders", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadOrders)
            Me.columnSHP_OrderDownloadFromDays = New Global.System.Data.DataColumn("SHP_OrderDownloadFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_OrderDownloadFromDays)
            Me.columnSHP_AcceptedSourceNames = New Global.System.Data.DataColumn("SHP_AcceptedSourceNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_AcceptedSourceNames)
            Me.columnSHP_LastOrderSyncUpdatedAtUTC = New Global.System.Data.DataColumn("SHP_LastOrderSyncUpdatedAtUTC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_LastOrderSyncUpdatedAtUTC)
            Me.columnIsGenerateCusInvoice = New Global.System.Data.DataColumn("IsGenerateCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoice)
            Me.columnIsLockGenerateCusInvoice = New Global.System.Data.DataColumn("IsLockGenerateCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLockGenerateCusInvoice)
            Me.columnSHP_InvoiceGeneratedFromDays = New Global.System.Data.DataColumn("SHP_InvoiceGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_InvoiceGeneratedFromDays)
            Me.columnSHP_CusInvoicePrefixSetting = New Global.System.Data.DataColumn("SHP_CusInvoicePrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CusInvoicePrefixSetting)
            Me.columnSHP_CusInvoiceDocumentPrefix = New Global.System.Data.DataColumn("SHP_CusInvoiceDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_CusInvoiceDocumentPrefix)
            Me.columnIsIncludeShippingFee = New Global.System.Data.DataColumn("IsIncludeShippingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeShippingFee)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnIsIncludeTip = New Global.System.Data.DataColumn("IsIncludeTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeTip)
            Me.columnAcStockIDTip = New Global.System.Data.DataColumn("AcStockIDTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDTip)
            Me.columnAcStockUOMIDTip = New Global.System.Data.DataColumn("AcStockUOMIDTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDTip)
            Me.columnIsIncludeOtherCharges = New Global.System.Data.DataColumn("IsIncludeOtherCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeOtherCharges)
            Me.columnAcStockIDOtherCharges = New Global.System.Data.DataColumn("AcStockIDOtherCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDOtherCharges)
            Me.columnAcStockUOMIDOtherCharges = New Global.System.Data.DataColumn("AcStockUOMIDOtherCharges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDOtherCharges)
            Me.columnSHP_OtherChargesTolerance = New Global.System.Data.DataColumn("SHP_OtherChargesTolerance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_OtherChargesTolerance)
            Me.columnSHP_EInvoiceIndividualThreshold = New Global.System.Data.DataColumn("SHP_EInvoiceIndividualThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_EInvoiceIndividualThreshold)
            Me.columnIsAutoSyncQuantity = New Global.System.Data.DataColumn("IsAutoSyncQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoSyncQuantity)
            Me.columnAutoSyncQuantitySelection = New Global.System.Data.DataColumn("AutoSyncQuantitySelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSyncQuantitySelection)
            Me.columnSHP_InventoryQuantityName = New Global.System.Data.DataColumn("SHP_InventoryQuantityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHP_InventoryQuantityName)
            Me.columnLastSyncDate = New Global.System.Data.DataColumn("LastSyncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShopifyStore", New Global.System.Data.DataColumn() {Me.columnAcShopifyStoreID}, True))
            Me.columnAcShopifyStoreID.AllowDBNull = False
            Me.columnAcShopifyStoreID.Unique = True
            Me.columnAcShopifyStoreID.Caption = "Store ID"
            Me.columnAcShopifyStoreID.MaxLength = 20
            Me.columnAcShopifyStoreDesc.AllowDBNull = False
            Me.columnAcShopifyStoreDesc.Caption = "Description"
            Me.columnAcShopifyStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = False
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnShopifyURL.Caption = "URL"
            Me.columnShopifyURL.MaxLength = 300
            Me.columnShopifyAPIKey.Caption = "API Key"
            Me.columnShopifyAPIKey.MaxLength = 100
            Me.columnShopifyAPIPassword.Caption = "API Password"
            Me.columnShopifyAPIPassword.MaxLength = 100
            Me.columnShopifyAPISharedSecret.Caption = "API Shared Secret"
            Me.columnShopifyAPISharedSecret.MaxLength = 100
            Me.columnShopifyAddress1.Caption = "Address1"
            Me.columnShopifyAddress1.MaxLength = 100
            Me.columnShopifyAddress2.Caption = "Address2"
            Me.columnShopifyAddress2.MaxLength = 100
            Me.columnShopifyCity.Caption = "City"
            Me.columnShopifyCity.MaxLength = 100
            Me.columnShopifyCountry.Caption = "Country"
            Me.columnShopifyCountry.MaxLength = 10
            Me.columnShopifyCountryCode.Caption = "Country Code"
            Me.columnShopifyCountryCode.MaxLength = 10
            Me.columnShopifyCountryName.Caption = "Country Name"
            Me.columnShopifyCountryName.MaxLength = 100
            Me.columnShopifyCreatedAt.Caption = "Created At"
            Me.columnShopifyCreatedAt.MaxLength = 30
            Me.columnShopifyUpdatedAt.Caption = "Updated At"
            Me.columnShopifyUpdatedAt.MaxLength = 30
            Me.columnShopifyCustomerEmail.Caption = "Customer Email"
            Me.columnShopifyCustomerEmail.MaxLength = 100
            Me.columnShopifyCurrency.Caption = "Currency"
            Me.columnShopifyCurrency.MaxLength = 10
            Me.columnShopifyDomain.Caption = "Domain"
            Me.columnShopifyDomain.MaxLength = 100
            Me.columnShopifyEmail.Caption = "Email"
            Me.columnShopifyEmail.MaxLength = 100
            Me.columnShopifyGoogleAppsDomain.Caption = "Google Apps Domain"
            Me.columnShopifyGoogleAppsDomain.MaxLength = 100
            Me.columnShopifyGoogleAppsLoginEnabled.Caption = "Google Apps Login Enabled"
            Me.columnShopifyGoogleAppsLoginEnabled.MaxLength = 100
            Me.columnShopifyID.Caption = "ID"
            Me.columnShopifyLatitude.Caption = "Latitude"
            Me.columnShopifyLatitude.MaxLength = 20
            Me.columnShopifyLongitude.Caption = "Longitude"
            Me.columnShopifyLongitude.MaxLength = 20
            Me.columnShopifyMoneyFormat.Caption = "Money Format"
            Me.columnShopifyMoneyFormat.MaxLength = 100
            Me.columnShopifyMoneyWithCurrencyFormat.Caption = "Money With Currency Format"
            Me.columnShopifyMoneyWithCurrencyFormat.MaxLength = 100
            Me.columnShopifyMyShopifyDomain.Caption = "myshopify.com Domain"
            Me.columnShopifyMyShopifyDomain.MaxLength = 100
            Me.columnShopifyName.Caption = "Name"
            Me.columnShopifyName.MaxLength = 100
            Me.columnShopifyPlanName.Caption = "Plan Name"
            Me.columnShopifyPlanName.MaxLength = 100
            Me.columnShopifyHasDiscounts.Caption = "Has Discounts"
            Me.columnShopifyHasDiscounts.MaxLength = 10
            Me.columnShopifyHasGiftCards.Caption = "Has Gift Cards"
            Me.columnShopifyHasGiftCards.MaxLength = 10
            Me.columnShopifyPlanDisplayName.Caption = "Plan Display Name"
            Me.columnShopifyPlanDisplayName.MaxLength = 100
            Me.columnShopifyPasswordEnabled.Caption = "Password Enabled"
            Me.columnShopifyPasswordEnabled.MaxLength = 10
            Me.columnShopifyPhone.Caption = "Phone"
            Me.columnShopifyPhone.MaxLength = 100
            Me.columnShopifyPrimaryLocale.Caption = "Primary Locale"
            Me.columnShopifyPrimaryLocale.MaxLength = 10
            Me.columnShopifyProvince.Caption = "Province"
            Me.columnShopifyProvince.MaxLength = 100
            Me.columnShopifyProvinceCode.Caption = "Province Code"
            Me.columnShopifyProvinceCode.MaxLength = 100
            Me.columnShopifyShopOwner.Caption = "Shop Owner"
            Me.columnShopifyShopOwner.MaxLength = 100
            Me.columnShopifySource.Caption = "Source"
            Me.columnShopifySource.MaxLength = 100
            Me.columnShopifyForceSSL.Caption = "Force SSL"
            Me.columnShopifyForceSSL.MaxLength = 10
            Me.columnShopifyTaxShipping.Caption = "Tax Shipping"
            Me.columnShopifyTaxShipping.MaxLength = 10
            Me.columnShopifyTaxesIncluded.Caption = "Taxes Included"
            Me.columnShopifyTaxesIncluded.MaxLength = 10
            Me.columnShopifyCountyTaxes.Caption = "County Taxes"
            Me.columnShopifyCountyTaxes.MaxLength = 10
            Me.columnShopifyTimeZone.Caption = "Time Zone"
            Me.columnShopifyTimeZone.MaxLength = 100
            Me.columnShopifyIANATimeZone.Caption = "IANA Time Zone"
            Me.columnShopifyIANATimeZone.MaxLength = 100
            Me.columnShopifyZip.Caption = "Zip"
            Me.columnShopifyZip.MaxLength = 20
            Me.columnShopifyHasStoreFront.Caption = "Has Store Front"
            Me.columnShopifyHasStoreFront.MaxLength = 10
            Me.columnShopifySetupRequired.Caption = "Setup Required"
            Me.columnShopifySetupRequired.MaxLength = 10
            Me.columnSyncProductPriceCode.Caption = "Sync Product Price Code"
            Me.columnSyncProductPriceCode.MaxLength = 1
            Me.columnSyncProductType.Caption = "Sync Product Type"
            Me.columnSyncProductType.MaxLength = 50
            Me.columnSyncProductVendor.Caption = "Sync Product Vendor"
            Me.columnSyncProductVendor.MaxLength = 50
            Me.columnSyncProductTitle.Caption = "Sync Product Title"
            Me.columnSyncProductTitle.MaxLength = 50
            Me.columnSyncProductSKU.Caption = "Sync Product SKU"
            Me.columnSyncProductSKU.MaxLength = 50
            Me.columnSyncProductBarcode.Caption = "Sync Product Barcode"
            Me.columnSyncProductBarcode.MaxLength = 50
            Me.columnSyncProductImageIfNew.Caption = "Sync Product Image If New"
            Me.columnSyncProductImageIfNew.MaxLength = 1
            Me.columnSyncProductQuantity.Caption = "Sync Product Quantity"
            Me.columnSyncProductQuantity.MaxLength = 20
            Me.columnSyncProductRequiresShipping.Caption = "Sync Product Requires Shipping"
            Me.columnSyncProductRequiresShipping.MaxLength = 10
            Me.columnSyncProductInventoryManagement.Caption = "Sync Product Inventory Management"
            Me.columnSyncProductInventoryManagement.MaxLength = 10
            Me.columnSyncProductInventoryPolicy.Caption = "Sync Product Inventory Policy"
            Me.columnSyncProductInventoryPolicy.MaxLength = 10
            Me.columnSyncProductWeightUnit.Caption = "Sync Product Weight Unit"
            Me.columnSyncProductWeightUnit.MaxLength = 10
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = False
            Me.columnShopifyClientID.Caption = "Client ID"
            Me.columnShopifyClientID.MaxLength = 300
            Me.columnShopifyClientSecret.Caption = "Client Secret"
            Me.columnShopifyClientSecret.MaxLength = 600
            Me.columnShopifyAccessToken.Caption = "Access Token"
            Me.columnShopifyAccessToken.MaxLength = 600
            Me.columnAccessTokenDateGenerated.AllowDBNull = False
            Me.columnAccessTokenDateGenerated.Caption = "Access Token Date Generated"
            Me.columnAccessTokenDateExpiry.AllowDBNull = False
            Me.columnAccessTokenDateExpiry.Caption = "Access Token Date Expiry"
            Me.columnAccessTokenScope.Caption = "Access Token Scope"
            Me.columnAccessTokenScope.MaxLength = 600
            Me.columnShopifyAPIVersion.AllowDBNull = False
            Me.columnShopifyAPIVersion.Caption = "API Version"
            Me.columnShopifyAPIVersion.MaxLength = 20
            Me.columnShopifyLastServedAPIVersion.Caption = "Last Served API Version"
            Me.columnShopifyLastServedAPIVersion.MaxLength = 20
            Me.columnShopifyLocationGID.Caption = "Location GID"
            Me.columnShopifyLocationGID.MaxLength = 255
            Me.columnShopifyLocationName.Caption = "Location Name"
            Me.columnShopifyLocationName.MaxLength = 200
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnSHP_EffectiveDate.AllowDBNull = False
            Me.columnSHP_EffectiveDate.Caption = "Effective Date"
            Me.columnIsAutoDownloadProducts.AllowDBNull = False
            Me.columnIsAutoDownloadProducts.Caption = "Is Auto Download Products"
            Me.columnIsAutoDownloadProducts.MaxLength = 1
            Me.columnIsMatchWithStockID.AllowDBNull = False
            Me.columnIsMatchWithStockID.Caption = "Is Match With Stock ID"
            Me.columnIsMatchWithStockID.MaxLength = 1
            Me.columnIsMatchWithBarcode.AllowDBNull = False
            Me.columnIsMatchWithBarcode.Caption = "Is Match With Barcode"
            Me.columnIsMatchWithBarcode.MaxLength = 1
            Me.columnSHP_LastProductSyncUpdatedAtUTC.Caption = "Last Product Sync (UTC)"
            Me.columnIsAutoDownloadOrders.AllowDBNull = False
            Me.columnIsAutoDownloadOrders.Caption = "Is Auto Download Orders"
            Me.columnIsAutoDownloadOrders.MaxLength = 1
            Me.columnSHP_OrderDownloadFromDays.AllowDBNull = False
            Me.columnSHP_OrderDownloadFromDays.Caption = "Order Download From Days"
            Me.columnSHP_AcceptedSourceNames.AllowDBNull = False
            Me.columnSHP_AcceptedSourceNames.Caption = "Accepted Order Sources"
            Me.columnSHP_AcceptedSourceNames.MaxLength = 200
            Me.columnSHP_LastOrderSyncUpdatedAtUTC.Caption = "Last Order Sync (UTC)"
            Me.columnIsGenerateCusInvoice.AllowDBNull = False
            Me.columnIsGenerateCusInvoice.Caption = "Is Generate Cus Invoice"
            Me.columnIsGenerateCusInvoice.MaxLength = 1
            Me.columnIsLockGenerateCusInvoice.AllowDBNull = False
            Me.columnIsLockGenerateCusInvoice.Caption = "Is Lock Generate Cus Invoice"
            Me.columnIsLockGenerateCusInvoice.MaxLength = 1
            Me.columnSHP_InvoiceGeneratedFromDays.AllowDBNull = False
            Me.columnSHP_InvoiceGeneratedFromDays.Caption = "Invoice Generated From Days"
            Me.columnSHP_CusInvoicePrefixSetting.Caption = "Cus Invoice Prefix Setting"
            Me.columnSHP_CusInvoicePrefixSetting.MaxLength = 20
            Me.columnSHP_CusInvoiceDocumentPrefix.Caption = "Cus Invoice Document Prefix"
            Me.columnSHP_CusInvoiceDocumentPrefix.MaxLength = 20
            Me.columnIsIncludeShippingFee.AllowDBNull = False
            Me.columnIsIncludeShippingFee.Caption = "Is Include Shipping Fee"
            Me.columnIsIncludeShippingFee.MaxLength = 1
            Me.columnAcStockIDShipping.Caption = "Stock ID Shipping"
            Me.columnAcStockIDShipping.MaxLength = 40
            Me.columnAcStockUOMIDShipping.Caption = "Stock UOMID Shipping"
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnIsIncludeTip.AllowDBNull = False
            Me.columnIsIncludeTip.Caption = "Is Include Tip"
            Me.columnIsIncludeTip.MaxLength = 1
            Me.columnAcStockIDTip.Caption = "Stock ID Tip"
            Me.columnAcStockIDTip.MaxLength = 40
            Me.columnAcStockUOMIDTip.Caption = "Stock UOMID Tip"
            Me.columnAcStockUOMIDTip.MaxLength = 20
            Me.columnIsIncludeOtherCharges.AllowDBNull = False
            Me.columnIsIncludeOtherCharges.Caption = "Is Include Other Charges"
            Me.columnIsIncludeOtherCharges.MaxLength = 1
            Me.columnAcStockIDOtherCharges.Caption = "Stock ID Other Charges"
            Me.columnAcStockIDOtherCharges.MaxLength = 40
            Me.columnAcStockUOMIDOtherCharges.Caption = "Stock UOMID Other Charges"
            Me.columnAcStockUOMIDOtherCharges.MaxLength = 20
            Me.columnSHP_OtherChargesTolerance.AllowDBNull = False
            Me.columnSHP_OtherChargesTolerance.Caption = "Other Charges Tolerance"
            Me.columnSHP_EInvoiceIndividualThreshold.AllowDBNull = False
            Me.columnSHP_EInvoiceIndividualThreshold.Caption = "E Invoice Individual Threshold"
            Me.columnIsAutoSyncQuantity.AllowDBNull = False
            Me.columnIsAutoSyncQuantity.Caption = "Is Auto Sync Quantity"
            Me.columnIsAutoSyncQuantity.MaxLength = 1
            Me.columnAutoSyncQuantitySelection.AllowDBNull = False
            Me.columnAutoSyncQuantitySelection.Caption = "Auto Sync Quantity Selection"
            Me.columnAutoSyncQuantitySelection.MaxLength = 20
            Me.columnSHP_InventoryQuantityName.AllowDBNull = False
            Me.columnSHP_InventoryQuantityName.Caption = "Inventory Quantity Name"
            Me.columnSHP_InventoryQuantityName.MaxLength = 20
            Me.columnLastSyncDate.Caption = "Last Sync Date"
        End Sub
        
    End Class
    
End Class

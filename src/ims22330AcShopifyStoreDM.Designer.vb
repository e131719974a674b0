Option Strict Off
Option Explicit On

Partial Public Class ims22330AcShopifyStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAcShopifyStoreID As Global.System.Data.DataColumn
        
        Private columnAcShopifyStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnShopifyURL As Global.System.Data.DataColumn
        
        Private columnShopifyAPIKey As Global.System.Data.DataColumn
        
        Private columnShopifyAPIPassword As Global.System.Data.DataColumn
        
        Private columnShopifyAPISharedSecret As Global.System.Data.DataColumn
        
        Private columnShopifyAddress1 As Global.System.Data.DataColumn
        
        Private columnShopifyAddress2 As Global.System.Data.DataColumn
        
        Private columnShopifyCity As Global.System.Data.DataColumn
        
        Private columnShopifyCountry As Global.System.Data.DataColumn
        
        Private columnShopifyCountryCode As Global.System.Data.DataColumn
        
        Private columnShopifyCountryName As Global.System.Data.DataColumn
        
        Private columnShopifyCreatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyUpdatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyCustomerEmail As Global.System.Data.DataColumn
        
        Private columnShopifyCurrency As Global.System.Data.DataColumn
        
        Private columnShopifyDomain As Global.System.Data.DataColumn
        
        Private columnShopifyEmail As Global.System.Data.DataColumn
        
        Private columnShopifyGoogleAppsDomain As Global.System.Data.DataColumn
        
        Private columnShopifyGoogleAppsLoginEnabled As Global.System.Data.DataColumn
        
        Private columnShopifyID As Global.System.Data.DataColumn
        
        Private columnShopifyLatitude As Global.System.Data.DataColumn
        
        Private columnShopifyLongitude As Global.System.Data.DataColumn
        
        Private columnShopifyMoneyFormat As Global.System.Data.DataColumn
        
        Private columnShopifyMoneyWithCurrencyFormat As Global.System.Data.DataColumn
        
        Private columnShopifyMyShopifyDomain As Global.System.Data.DataColumn
        
        Private columnShopifyName As Global.System.Data.DataColumn
        
        Private columnShopifyPlanName As Global.System.Data.DataColumn
        
        Private columnShopifyHasDiscounts As Global.System.Data.DataColumn
        
        Private columnShopifyHasGiftCards As Global.System.Data.DataColumn
        
        Private columnShopifyPlanDisplayName As Global.System.Data.DataColumn
        
        Private columnShopifyPasswordEnabled As Global.System.Data.DataColumn
        
        Private columnShopifyPhone As Global.System.Data.DataColumn
        
        Private columnShopifyPrimaryLocale As Global.System.Data.DataColumn
        
        Private columnShopifyProvince As Global.System.Data.DataColumn
        
        Private columnShopifyProvinceCode As Global.System.Data.DataColumn
        
        Private columnShopifyShopOwner As Global.System.Data.DataColumn
        
        Private columnShopifySource As Global.System.Data.DataColumn
        
        Private columnShopifyForceSSL As Global.System.Data.DataColumn
        
        Private columnShopifyTaxShipping As Global.System.Data.DataColumn
        
        Private columnShopifyTaxesIncluded As Global.System.Data.DataColumn
        
        Private columnShopifyCountyTaxes As Global.System.Data.DataColumn
        
        Private columnShopifyTimeZone As Global.System.Data.DataColumn
        
        Private columnShopifyIANATimeZone As Global.System.Data.DataColumn
        
        Private columnShopifyZip As Global.System.Data.DataColumn
        
        Private columnShopifyHasStoreFront As Global.System.Data.DataColumn
        
        Private columnShopifySetupRequired As Global.System.Data.DataColumn
        
        Private columnSyncProductPriceCode As Global.System.Data.DataColumn
        
        Private columnSyncProductType As Global.System.Data.DataColumn
        
        Private columnSyncProductVendor As Global.System.Data.DataColumn
        
        Private columnSyncProductTitle As Global.System.Data.DataColumn
        
        Private columnSyncProductSKU As Global.System.Data.DataColumn
        
        Private columnSyncProductBarcode As Global.System.Data.DataColumn
        
        Private columnSyncProductImageIfNew As Global.System.Data.DataColumn
        
        Private columnSyncProductQuantity As Global.System.Data.DataColumn
        
        Private columnSyncProductRequiresShipping As Global.System.Data.DataColumn
        
        Private columnSyncProductInventoryManagement As Global.System.Data.DataColumn
        
        Private columnSyncProductInventoryPolicy As Global.System.Data.DataColumn
        
        Private columnSyncProductWeightUnit As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnShopifyClientID As Global.System.Data.DataColumn
        
        Private columnShopifyClientSecret As Global.System.Data.DataColumn
        
        Private columnShopifyAccessToken As Global.System.Data.DataColumn
        
        Private columnAccessTokenDateGenerated As Global.System.Data.DataColumn
        
        Private columnAccessTokenDateExpiry As Global.System.Data.DataColumn
        
        Private columnAccessTokenScope As Global.System.Data.DataColumn
        
        Private columnShopifyAPIVersion As Global.System.Data.DataColumn
        
        Private columnShopifyLastServedAPIVersion As Global.System.Data.DataColumn
        
        Private columnShopifyLocationGID As Global.System.Data.DataColumn
        
        Private columnShopifyLocationName As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnSHP_EffectiveDate As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadProducts As Global.System.Data.DataColumn
        
        Private columnIsMatchWithStockID As Global.System.Data.DataColumn
        
        Private columnIsMatchWithBarcode As Global.System.Data.DataColumn
        
        Private columnSHP_LastProductSyncUpdatedAtUTC As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadOrders As Global.System.Data.DataColumn
        
        Private columnSHP_OrderDownloadFromDays As Global.System.Data.DataColumn
        
        Private columnSHP_AcceptedSourceNames As Global.System.Data.DataColumn
        
        Private columnSHP_LastOrderSyncUpdatedAtUTC As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoice As Global.System.Data.DataColumn
        
        Private columnIsLockGenerateCusInvoice As Global.System.Data.DataColumn
        
        Private columnSHP_InvoiceGeneratedFromDays As Global.System.Data.DataColumn
        
        Private columnSHP_CusInvoicePrefixSetting As Global.System.Data.DataColumn
        
        Private columnSHP_CusInvoiceDocumentPrefix As Global.System.Data.DataColumn
        
        Private columnIsIncludeShippingFee As Global.System.Data.DataColumn
        
        Private columnAcStockIDShipping As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDShipping As Global.System.Data.DataColumn
        
        Private columnIsIncludeTip As Global.System.Data.DataColumn
        
        Private columnAcStockIDTip As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDTip As Global.System.Data.DataColumn
        
        Private columnIsIncludeOtherCharges As Global.System.Data.DataColumn
        
        Private columnAcStockIDOtherCharges As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDOtherCharges As Global.System.Data.DataColumn
        
        Private columnSHP_OtherChargesTolerance As Global.System.Data.DataColumn
        
        Private columnSHP_EInvoiceIndividualThreshold As Global.System.Data.DataColumn
        
        Private columnIsAutoSyncQuantity As Global.System.Data.DataColumn
        
        Private columnAutoSyncQuantitySelection As Global.System.Data.DataColumn
        
        Private columnSHP_InventoryQuantityName As Global.System.Data.DataColumn
        
        Private columnLastSyncDate As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcShopifyStoreRowDeleted As AcShopifyStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAcShopifyStoreRow(ByVal row As AcShopifyStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcShopifyStoreRow(ByVal AcShopifyStoreID As String, ByVal AcShopifyStoreDesc As String, ByVal AcCompanyID As String, ByVal IsActive As String, ByVal ShopifyURL As String, ByVal ShopifyAPIKey As String, ByVal ShopifyAPIPassword As String, ByVal ShopifyAPISharedSecret As String, ByVal ShopifyAddress1 As String, ByVal ShopifyAddress2 As String, ByVal ShopifyCity As String, ByVal ShopifyCountry As String, ByVal ShopifyCountryCode As String, ByVal ShopifyCountryName As String, ByVal ShopifyCreatedAt As String, ByVal ShopifyUpdatedAt As String, ByVal ShopifyCustomerEmail As String, ByVal ShopifyCurrency As String, ByVal ShopifyDomain As String, ByVal ShopifyEmail As String, ByVal ShopifyGoogleAppsDomain As String, ByVal ShopifyGoogleAppsLoginEnabled As String, ByVal ShopifyID As Long, ByVal ShopifyLatitude As String, ByVal ShopifyLongitude As String, ByVal ShopifyMoneyFormat As String, ByVal ShopifyMoneyWithCurrencyFormat As String, ByVal ShopifyMyShopifyDomain As String, ByVal ShopifyName As String, ByVal ShopifyPlanName As String, ByVal ShopifyHasDiscounts As String, ByVal ShopifyHasGiftCards As String, ByVal ShopifyPlanDisplayName As String, ByVal ShopifyPasswordEnabled As String, ByVal ShopifyPhone As String, ByVal ShopifyPrimaryLocale As String, ByVal ShopifyProvince As String, ByVal ShopifyProvinceCode As String, ByVal ShopifyShopOwner As String, ByVal ShopifySource As String, ByVal ShopifyForceSSL As String, ByVal ShopifyTaxShipping As String, ByVal ShopifyTaxesIncluded As String, ByVal ShopifyCountyTaxes As String, ByVal ShopifyTimeZone As String, ByVal ShopifyIANATimeZone As String, ByVal ShopifyZip As String, ByVal ShopifyHasStoreFront As String, ByVal ShopifySetupRequired As String, ByVal SyncProductPriceCode As String, ByVal SyncProductType As String, ByVal SyncProductVendor As String, ByVal SyncProductTitle As String, ByVal SyncProductSKU As String, ByVal SyncProductBarcode As String, ByVal SyncProductImageIfNew As String, ByVal SyncProductQuantity As String, ByVal SyncProductRequiresShipping As String, ByVal SyncProductInventoryManagement As String, ByVal SyncProductInventoryPolicy As String, ByVal SyncProductWeightUnit As String, ByVal AcLocationID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal ShopifyClientID As String, ByVal ShopifyClientSecret As String, ByVal ShopifyAccessToken As String, ByVal AccessTokenDateGenerated As Date, ByVal AccessTokenDateExpiry As Date, ByVal AccessTokenScope As String, ByVal ShopifyAPIVersion As String, ByVal ShopifyLastServedAPIVersion As String, ByVal ShopifyLocationGID As String, ByVal ShopifyLocationName As String, ByVal AcCustomerID As String, ByVal SHP_EffectiveDate As Date, ByVal IsAutoDownloadProducts As String, ByVal IsMatchWithStockID As String, ByVal IsMatchWithBarcode As String, ByVal SHP_LastProductSyncUpdatedAtUTC As Date, ByVal IsAutoDownloadOrders As String, ByVal SHP_OrderDownloadFromDays As Integer, ByVal SHP_AcceptedSourceNames As String, ByVal SHP_LastOrderSyncUpdatedAtUTC As Date, ByVal IsGenerateCusInvoice As String, ByVal IsLockGenerateCusInvoice As String, ByVal SHP_InvoiceGeneratedFromDays As Integer, ByVal SHP_CusInvoicePrefixSetting As String, ByVal SHP_CusInvoiceDocumentPrefix As String, ByVal IsIncludeShippingFee As String, ByVal AcStockIDShipping As String, ByVal AcStockUOMIDShipping As String, ByVal IsIncludeTip As String, ByVal AcStockIDTip As String, ByVal AcStockUOMIDTip As String, ByVal IsIncludeOtherCharges As String, ByVal AcStockIDOtherCharges As String, ByVal AcStockUOMIDOtherCharges As String, ByVal SHP_OtherChargesTolerance As Decimal, ByVal SHP_EInvoiceIndividualThreshold As Decimal, ByVal IsAutoSyncQuantity As String, ByVal AutoSyncQuantitySelection As String, ByVal SHP_InventoryQuantityName As String, ByVal LastSyncDate As Date) As AcShopifyStoreRow
            Dim rowAcShopifyStoreRow As AcShopifyStoreRow = CType(Me.NewRow,AcShopifyStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcShopifyStoreID, AcShopifyStoreDesc, AcCompanyID, IsActive, ShopifyURL, ShopifyAPIKey, ShopifyAPIPassword, ShopifyAPISharedSecret, ShopifyAddress1, ShopifyAddress2, ShopifyCity, ShopifyCountry, ShopifyCountryCode, ShopifyCountryName, ShopifyCreatedAt, ShopifyUpdatedAt, ShopifyCustomerEmail, ShopifyCurrency, ShopifyDomain, ShopifyEmail, ShopifyGoogleAppsDomain, ShopifyGoogleAppsLoginEnabled, ShopifyID, ShopifyLatitude, ShopifyLongitude, ShopifyMoneyFormat, ShopifyMoneyWithCurrencyFormat, ShopifyMyShopifyDomain, ShopifyName, ShopifyPlanName, ShopifyHasDiscounts, ShopifyHasGiftCards, ShopifyPlanDisplayName, ShopifyPasswordEnabled, ShopifyPhone, ShopifyPrimaryLocale, ShopifyProvince, ShopifyProvinceCode, ShopifyShopOwner, ShopifySource, ShopifyForceSSL, ShopifyTaxShipping, ShopifyTaxesIncluded, ShopifyCountyTaxes, ShopifyTimeZone, ShopifyIANATimeZone, ShopifyZip, ShopifyHasStoreFront, ShopifySetupRequired, SyncProductPriceCode, SyncProductType, SyncProductVendor, SyncProductTitle, SyncProductSKU, SyncProductBarcode, SyncProductImageIfNew, SyncProductQuantity, SyncProductRequiresShipping, SyncProductInventoryManagement, SyncProductInventoryPolicy, SyncProductWeightUnit, AcLocationID, CreateBy, CreateDate, EditBy, EditDate, Stamp, ShopifyClientID, ShopifyClientSecret, ShopifyAccessToken, AccessTokenDateGenerated, AccessTokenDateExpiry, AccessTokenScope, ShopifyAPIVersion, ShopifyLastServedAPIVersion, ShopifyLocationGID, ShopifyLocationName, AcCustomerID, SHP_EffectiveDate, IsAutoDownloadProducts, IsMatchWithStockID, IsMatchWithBarcode, SHP_LastProductSyncUpdatedAtUTC, IsAutoDownloadOrders, SHP_OrderDownloadFromDays, SHP_AcceptedSourceNames, SHP_LastOrderSyncUpdatedAtUTC, IsGenerateCusInvoice, IsLockGenerateCusInvoice, SHP_InvoiceGeneratedFromDays, SHP_CusInvoicePrefixSetting, SHP_CusInvoiceDocumentPrefix, IsIncludeShippingFee, AcStockIDShipping, AcStockUOMIDShipping, IsIncludeTip, AcStockIDTip, AcStockUOMIDTip, IsIncludeOtherCharges, AcStockIDOtherCharges, AcStockUOMIDOtherCharges, SHP_OtherChargesTolerance, SHP_EInvoiceIndividualThreshold, IsAutoSyncQuantity, AutoSyncQuantitySelection, SHP_InventoryQuantityName, LastSyncDate}
            rowAcShopifyStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShopifyStoreRow)
            Return rowAcShopifyStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAcShopifyStoreID(ByVal AcShopifyStoreID As String) As AcShopifyStoreRow
            Return CType(Me.Rows.Find(New Object() {AcShopifyStoreID}),AcShopifyStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShopifyStoreDataTable = CType(MyBase.Clone,AcShopifyStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShopifyStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcShopifyStoreID = MyBase.Columns("AcShopifyStoreID")
            Me.columnAcShopifyStoreDesc = MyBase.Columns("AcShopifyStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnShopifyURL = MyBase.Columns("ShopifyURL")
            Me.columnShopifyAPIKey = MyBase.Columns("ShopifyAPIKey")
            Me.columnShopifyAPIPassword = MyBase.Columns("ShopifyAPIPassword")
            Me.columnShopifyAPISharedSecret = MyBase.Columns("ShopifyAPISharedSecret")
            Me.columnShopifyAddress1 = MyBase.Columns("ShopifyAddress1")
            Me.columnShopifyAddress2 = MyBase.Columns("ShopifyAddress2")
            Me.columnShopifyCity = MyBase.Columns("ShopifyCity")
            Me.columnShopifyCountry = MyBase.Columns("ShopifyCountry")
            Me.columnShopifyCountryCode = MyBase.Columns("ShopifyCountryCode")
            Me.columnShopifyCountryName = MyBase.Columns("ShopifyCountryName")
            Me.columnShopifyCreatedAt = MyBase.Columns("ShopifyCreatedAt")
            Me.columnShopifyUpdatedAt = MyBase.Columns("ShopifyUpdatedAt")
            Me.columnShopifyCustomerEmail = MyBase.Columns("ShopifyCustomerEmail")
            Me.columnShopifyCurrency = MyBase.Columns("ShopifyCurrency")
            Me.columnShopifyDomain = MyBase.Columns("ShopifyDomain")
            Me.columnShopifyEmail = MyBase.Columns("ShopifyEmail")
            Me.columnShopifyGoogleAppsDomain = MyBase.Columns("ShopifyGoogleAppsDomain")
            Me.columnShopifyGoogleAppsLoginEnabled = MyBase.Columns("ShopifyGoogleAppsLoginEnabled")
            Me.columnShopifyID = MyBase.Columns("ShopifyID")
            Me.columnShopifyLatitude = MyBase.Columns("ShopifyLatitude")
            Me.columnShopifyLongitude = MyBase.Columns("ShopifyLongitude")
            Me.columnShopifyMoneyFormat = MyBase.Columns("ShopifyMoneyFormat")
            Me.columnShopifyMoneyWithCurrencyFormat = MyBase.Columns("ShopifyMoneyWithCurrencyFormat")
            Me.columnShopifyMyShopifyDomain = MyBase.Columns("ShopifyMyShopifyDomain")
            Me.columnShopifyName = MyBase.Columns("ShopifyName")
            Me.columnShopifyPlanName = MyBase.Columns("ShopifyPlanName")
            Me.columnShopifyHasDiscounts = MyBase.Columns("ShopifyHasDiscounts")
            Me.columnShopifyHasGiftCards = MyBase.Columns("ShopifyHasGiftCards")
            Me.columnShopifyPlanDisplayName = MyBase.Columns("ShopifyPlanDisplayName")
            Me.columnShopifyPasswordEnabled = MyBase.Columns("ShopifyPasswordEnabled")
            Me.columnShopifyPhone = MyBase.Columns("ShopifyPhone")
            Me.columnShopifyPrimaryLocale = MyBase.Columns("ShopifyPrimaryLocale")
            Me.columnShopifyProvince = MyBase.Columns("ShopifyProvince")
            Me.columnShopifyProvinceCode = MyBase.Columns("ShopifyProvinceCode")
            Me.columnShopifyShopOwner = MyBase.Columns("ShopifyShopOwner")
            Me.columnShopifySource = MyBase.Columns("ShopifySource")
            Me.columnShopifyForceSSL = MyBase.Columns("ShopifyForceSSL")
            Me.columnShopifyTaxShipping = MyBase.Columns("ShopifyTaxShipping")
            Me.columnShopifyTaxesIncluded = MyBase.Columns("ShopifyTaxesIncluded")
            Me.columnShopifyCountyTaxes = MyBase.Columns("ShopifyCountyTaxes")
            Me.columnShopifyTimeZone = MyBase.Columns("ShopifyTimeZone")
            Me.columnShopifyIANATimeZone = MyBase.Columns("ShopifyIANATimeZone")
            Me.columnShopifyZip = MyBase.Columns("ShopifyZip")
            Me.columnShopifyHasStoreFront = MyBase.Columns("ShopifyHasStoreFront")
            Me.columnShopifySetupRequired = MyBase.Columns("ShopifySetupRequired")
            Me.columnSyncProductPriceCode = MyBase.Columns("SyncProductPriceCode")
            Me.columnSyncProductType = MyBase.Columns("SyncProductType")
            Me.columnSyncProductVendor = MyBase.Columns("SyncProductVendor")
            Me.columnSyncProductTitle = MyBase.Columns("SyncProductTitle")
            Me.columnSyncProductSKU = MyBase.Columns("SyncProductSKU")
            Me.columnSyncProductBarcode = MyBase.Columns("SyncProductBarcode")
            Me.columnSyncProductImageIfNew = MyBase.Columns("SyncProductImageIfNew")
            Me.columnSyncProductQuantity = MyBase.Columns("SyncProductQuantity")
            Me.columnSyncProductRequiresShipping = MyBase.Columns("SyncProductRequiresShipping")
            Me.columnSyncProductInventoryManagement = MyBase.Columns("SyncProductInventoryManagement")
            Me.columnSyncProductInventoryPolicy = MyBase.Columns("SyncProductInventoryPolicy")
            Me.columnSyncProductWeightUnit = MyBase.Columns("SyncProductWeightUnit")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnShopifyClientID = MyBase.Columns("ShopifyClientID")
            Me.columnShopifyClientSecret = MyBase.Columns("ShopifyClientSecret")
            Me.columnShopifyAccessToken = MyBase.Columns("ShopifyAccessToken")
            Me.columnAccessTokenDateGenerated = MyBase.Columns("AccessTokenDateGenerated")
            Me.columnAccessTokenDateExpiry = MyBase.Columns("AccessTokenDateExpiry")
            Me.columnAccessTokenScope = MyBase.Columns("AccessTokenScope")
            Me.columnShopifyAPIVersion = MyBase.Columns("ShopifyAPIVersion")
            Me.columnShopifyLastServedAPIVersion = MyBase.Columns("ShopifyLastServedAPIVersion")
            Me.columnShopifyLocationGID = MyBase.Columns("ShopifyLocationGID")
            Me.columnShopifyLocationName = MyBase.Columns("ShopifyLocationName")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnSHP_EffectiveDate = MyBase.Columns("SHP_EffectiveDate")
            Me.columnIsAutoDownloadProducts = MyBase.Columns("IsAutoDownloadProducts")
            Me.columnIsMatchWithStockID = MyBase.Columns("IsMatchWithStockID")
            Me.columnIsMatchWithBarcode = MyBase.Columns("IsMatchWithBarcode")
            Me.columnSHP_LastProductSyncUpdatedAtUTC = MyBase.Columns("SHP_LastProductSyncUpdatedAtUTC")
            Me.columnIsAutoDownloadOrders = MyBase.Columns("IsAutoDownloadOrders")
            Me.columnSHP_OrderDownloadFromDays = MyBase.Columns("SHP_OrderDownloadFromDays")
            Me.columnSHP_AcceptedSourceNames = MyBase.Columns("SHP_AcceptedSourceNames")
            Me.columnSHP_LastOrderSyncUpdatedAtUTC = MyBase.Columns("SHP_LastOrderSyncUpdatedAtUTC")
            Me.columnIsGenerateCusInvoice = MyBase.Columns("IsGenerateCusInvoice")
            Me.columnIsLockGenerateCusInvoice = MyBase.Columns("IsLockGenerateCusInvoice")
            Me.columnSHP_InvoiceGeneratedFromDays = MyBase.Columns("SHP_InvoiceGeneratedFromDays")
            Me.columnSHP_CusInvoicePrefixSetting = MyBase.Columns("SHP_CusInvoicePrefixSetting")
            Me.columnSHP_CusInvoiceDocumentPrefix = MyBase.Columns("SHP_CusInvoiceDocumentPrefix")
            Me.columnIsIncludeShippingFee = MyBase.Columns("IsIncludeShippingFee")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnIsIncludeTip = MyBase.Columns("IsIncludeTip")
            Me.columnAcStockIDTip = MyBase.Columns("AcStockIDTip")
            Me.columnAcStockUOMIDTip = MyBase.Columns("AcStockUOMIDTip")
            Me.columnIsIncludeOtherCharges = MyBase.Columns("IsIncludeOtherCharges")
            Me.columnAcStockIDOtherCharges = MyBase.Columns("AcStockIDOtherCharges")
            Me.columnAcStockUOMIDOtherCharges = MyBase.Columns("AcStockUOMIDOtherCharges")
            Me.columnSHP_OtherChargesTolerance = MyBase.Columns("SHP_OtherChargesTolerance")
            Me.columnSHP_EInvoiceIndividualThreshold = MyBase.Columns("SHP_EInvoiceIndividualThreshold")
            Me.columnIsAutoSyncQuantity = MyBase.Columns("IsAutoSyncQuantity")
            Me.columnAutoSyncQuantitySelection = MyBase.Columns("AutoSyncQuantitySelection")
            Me.columnSHP_InventoryQuantityName = MyBase.Columns("SHP_InventoryQuantityName")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
        End Sub
        
    End Class
    
End Class

Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductRequiresShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductRequiresShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductInventoryManagementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductInventoryManagement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductInventoryPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductInventoryPolicy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductWeightUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductWeightUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcShopifyStoreRow
            Get
                Return CType(Me.Rows(index),AcShopifyStoreRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcShopifyStoreRow(ByVal row As AcShopifyStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcShopifyStoreRow( _
                    ByVal AcShopifyStoreID As String,  _
                    ByVal AcShopifyStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal ShopifyURL As String,  _
                    ByVal ShopifyAPIKey As String,  _
                    ByVal ShopifyAPIPassword As String,  _
                    ByVal ShopifyAPISharedSecret As String,  _
                    ByVal ShopifyAddress1 As String,  _
                    ByVal ShopifyAddress2 As String,  _
                    ByVal ShopifyCity As String,  _
                    ByVal ShopifyCountry As String,  _
                    ByVal ShopifyCountryCode As String,  _
                    ByVal ShopifyCountryName As String,  _
                    ByVal ShopifyCreatedAt As String,  _
                    ByVal ShopifyUpdatedAt As String,  _
                    ByVal ShopifyCustomerEmail As String,  _
                    ByVal ShopifyCurrency As String,  _
                    ByVal ShopifyDomain As String,  _
                    ByVal ShopifyEmail As String,  _
                    ByVal ShopifyGoogleAppsDomain As String,  _
                    ByVal ShopifyGoogleAppsLoginEnabled As String,  _
                    ByVal ShopifyID As Long,  _
                    ByVal ShopifyLatitude As String,  _
                    ByVal ShopifyLongitude As String,  _
                    ByVal ShopifyMoneyFormat As String,  _
                    ByVal ShopifyMoneyWithCurrencyFormat As String,  _
                    ByVal ShopifyMyShopifyDomain As String,  _
                    ByVal ShopifyName As String,  _
                    ByVal ShopifyPlanName As String,  _
                    ByVal ShopifyHasDiscounts As String,  _
                    ByVal ShopifyHasGiftCards As String,  _
                    ByVal ShopifyPlanDisplayName As String,  _
                    ByVal ShopifyPasswordEnabled As String,  _
                    ByVal ShopifyPhone As String,  _
                    ByVal ShopifyPrimaryLocale As String,  _
                    ByVal ShopifyProvince As String,  _
                    ByVal ShopifyProvinceCode As String,  _
                    ByVal ShopifyShopOwner As String,  _
                    ByVal ShopifySource As String,  _
                    ByVal ShopifyForceSSL As String,  _
                    ByVal ShopifyTaxShipping As String,  _
                    ByVal ShopifyTaxesIncluded As String,  _
                    ByVal ShopifyCountyTaxes As String,  _
                    ByVal ShopifyTimeZone As String,  _
                    ByVal ShopifyIANATimeZone As String,  _
                    ByVal ShopifyZip As String,  _
                    ByVal ShopifyHasStoreFront As String,  _
                    ByVal ShopifySetupRequired As String,  _
                    ByVal SyncProductPriceCode As String,  _
                    ByVal SyncProductType As String,  _
                    ByVal SyncProductVendor As String,  _
                    ByVal SyncProductTitle As String,  _
                    ByVal SyncProductSKU As String,  _
                    ByVal SyncProductBarcode As String,  _
                    ByVal SyncProductImageIfNew As String,  _
                    ByVal SyncProductQuantity As String,  _
                    ByVal SyncProductRequiresShipping As String,  _
                    ByVal SyncProductInventoryManagement As String,  _
                    ByVal SyncProductInventoryPolicy As String,  _
                    ByVal SyncProductWeightUnit As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcShopifyStoreRow
            Dim rowAcShopifyStoreRow As AcShopifyStoreRow = CType(Me.NewRow,AcShopifyStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcShopifyStoreID, AcShopifyStoreDesc, AcCompanyID, IsActive, ShopifyURL, ShopifyAPIKey, ShopifyAPIPassword, ShopifyAPISharedSecret, ShopifyAddress1, ShopifyAddress2, ShopifyCity, ShopifyCountry, ShopifyCountryCode, ShopifyCountryName, ShopifyCreatedAt, ShopifyUpdatedAt, ShopifyCustomerEmail, ShopifyCurrency, ShopifyDomain, ShopifyEmail, ShopifyGoogleAppsDomain, ShopifyGoogleAppsLoginEnabled, ShopifyID, ShopifyLatitude, ShopifyLongitude, ShopifyMoneyFormat, ShopifyMoneyWithCurrencyFormat, ShopifyMyShopifyDomain, ShopifyName, ShopifyPlanName, ShopifyHasDiscounts, ShopifyHasGiftCards, ShopifyPlanDisplayName, ShopifyPasswordEnabled, ShopifyPhone, ShopifyPrimaryLocale, ShopifyProvince, ShopifyProvinceCode, ShopifyShopOwner, ShopifySource, ShopifyForceSSL, ShopifyTaxShipping, ShopifyTaxesIncluded, ShopifyCountyTaxes, ShopifyTimeZone, ShopifyIANATimeZone, ShopifyZip, ShopifyHasStoreFront, ShopifySetupRequired, SyncProductPriceCode, SyncProductType, SyncProductVendor, SyncProductTitle, SyncProductSKU, SyncProductBarcode, SyncProductImageIfNew, SyncProductQuantity, SyncProductRequiresShipping, SyncProductInventoryManagement, SyncProductInventoryPolicy, SyncProductWeightUnit, AcLocationID, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcShopifyStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShopifyStoreRow)
            Return rowAcShopifyStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcShopifyStoreID(ByVal AcShopifyStoreID As String) As AcShopifyStoreRow
            Return CType(Me.Rows.Find(New Object() {AcShopifyStoreID}),AcShopifyStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShopifyStoreDataTable = CType(MyBase.Clone,AcShopifyStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShopifyStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        End Sub
        
    End Class
    
End Class

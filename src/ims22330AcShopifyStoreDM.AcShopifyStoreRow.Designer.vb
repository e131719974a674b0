Option Strict Off
Option Explicit On

Partial Public Class ims22330AcShopifyStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcShopifyStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShopifyStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyClientID' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyClientSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyClientSecret' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAccessToken' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessTokenDateGenerated() As Date
            Get
                Return CType(Me(Me.tableAcShopifyStore.AccessTokenDateGeneratedColumn),Date)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AccessTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessTokenDateExpiry() As Date
            Get
                Return CType(Me(Me.tableAcShopifyStore.AccessTokenDateExpiryColumn),Date)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AccessTokenDateExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessTokenScope() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AccessTokenScopeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenScope' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AccessTokenScopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAPIVersion() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.ShopifyAPIVersionColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPIVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyLastServedAPIVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLastServedAPIVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLastServedAPIVersion' in table 'AcShopifyStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLastServedAPIVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyLocationGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLocationGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLocationGID' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLocationGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyLocationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLocationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLocationName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerID' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAutoDownloadProducts() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsAutoDownloadProductsColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsAutoDownloadProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsMatchWithStockID() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsMatchWithStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsMatchWithStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsMatchWithBarcode() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsMatchWithBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsMatchWithBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_LastProductSyncUpdatedAtUTC() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SHP_LastProductSyncUpdatedAtUTCColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_LastProductSyncUpdatedAtUTC' in table 'AcShopifyStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_LastProductSyncUpdatedAtUTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAutoDownloadOrders() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsAutoDownloadOrdersColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsAutoDownloadOrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_OrderDownloadFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_OrderDownloadFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_OrderDownloadFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_AcceptedSourceNames() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_AcceptedSourceNamesColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_AcceptedSourceNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_LastOrderSyncUpdatedAtUTC() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SHP_LastOrderSyncUpdatedAtUTCColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_LastOrderSyncUpdatedAtUTC' in table 'AcShopifyStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_LastOrderSyncUpdatedAtUTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsGenerateCusInvoice() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsGenerateCusInvoiceColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsGenerateCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsLockGenerateCusInvoice() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsLockGenerateCusInvoiceColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsLockGenerateCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_InvoiceGeneratedFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_InvoiceGeneratedFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_InvoiceGeneratedFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_CusInvoicePrefixSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SHP_CusInvoicePrefixSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_CusInvoicePrefixSetting' in table 'AcShopifyStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_CusInvoicePrefixSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_CusInvoiceDocumentPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SHP_CusInvoiceDocumentPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_CusInvoiceDocumentPrefix' in table 'AcShopifyStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_CusInvoiceDocumentPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsIncludeShippingFee() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsIncludeShippingFeeColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsIncludeShippingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsIncludeTip() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsIncludeTipColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsIncludeTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcStockIDTip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcStockIDTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDTip' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcStockIDTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcStockUOMIDTip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcStockUOMIDTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDTip' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcStockUOMIDTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsIncludeOtherCharges() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsIncludeOtherChargesColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsIncludeOtherChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcStockIDOtherCharges() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcStockIDOtherChargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDOtherCharges' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcStockIDOtherChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcStockUOMIDOtherCharges() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.AcStockUOMIDOtherChargesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDOtherCharges' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcStockUOMIDOtherChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_OtherChargesTolerance() As Decimal
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_OtherChargesToleranceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_OtherChargesToleranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_EInvoiceIndividualThreshold() As Decimal
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_EInvoiceIndividualThresholdColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_EInvoiceIndividualThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAutoSyncQuantity() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsAutoSyncQuantityColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsAutoSyncQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoSyncQuantitySelection() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AutoSyncQuantitySelectionColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AutoSyncQuantitySelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHP_InventoryQuantityName() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.SHP_InventoryQuantityNameColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.SHP_InventoryQuantityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.LastSyncDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSyncDate' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShopifyURLNull() As Boolean
            Return Me.IsNull(Me.tableAcShopifyStore.ShopifyURLColumn)
        End Function
        
    End Class
    
End Class

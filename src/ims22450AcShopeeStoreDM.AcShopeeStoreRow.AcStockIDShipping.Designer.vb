Partial Public Class ims22450AcShopeeStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopeeStoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockIDVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDVoucher' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockIDVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockUOMIDVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDVoucher' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockUOMIDVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDCoin() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockIDCoinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDCoin' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockIDCoinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDCoin() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockUOMIDCoinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDCoin' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockUOMIDCoinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDCreditCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockIDCreditCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDCreditCard' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockIDCreditCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDCreditCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockUOMIDCreditCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDCreditCard' in table 'AcShopeeStore' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockUOMIDCreditCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludeVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.IsIncludeVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludeVoucher' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.IsIncludeVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoSyncQuantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.IsAutoSyncQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoSyncQuantity' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.IsAutoSyncQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoSyncQuantitySelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AutoSyncQuantitySelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoSyncQuantitySelection' in table 'AcShopeeStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AutoSyncQuantitySelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Return CType(Me(Me.tableAcShopeeStore.LastSyncDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcShopeeStore.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_OrderDownloadFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcShopeeStore.SHP_OrderDownloadFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_OrderDownloadFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_InvoiceGeneratedFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcShopeeStore.SHP_InvoiceGeneratedFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_InvoiceGeneratedFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopeeExpireTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.ShopeeExpireTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopeeExpireTime' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.ShopeeExpireTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_EffectiveDate' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopeeAccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.ShopeeAccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopeeAccessToken' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.ShopeeAccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.RefreshTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshToken' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.RefreshTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenDateGenerated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.RefreshTokenDateGeneratedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshTokenDateGenerated' in table 'AcShopeeStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.RefreshTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenDateExpire() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.RefreshTokenDateExpireColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshTokenDateExpire' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.RefreshTokenDateExpireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenExpireIn() As Integer
            Get
                Return CType(Me(Me.tableAcShopeeStore.AccessTokenExpireInColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShopeeStore.AccessTokenExpireInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenDateGenerated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AccessTokenDateGeneratedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenDateGenerated' in table 'AcShopeeStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AccessTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenDateExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AccessTokenDateExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenDateExpiry' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AccessTokenDateExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopeeAuthorizeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.ShopeeAuthorizeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopeeAuthorizeCode' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.ShopeeAuthorizeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopeeAPIURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.ShopeeAPIURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopeeAPIURL' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.ShopeeAPIURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Status' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_is_sip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_is_sipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Is_SIP' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_is_sipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_is_cb() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_is_cbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Is_CB' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_is_cbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_is_cnsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_is_cnscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Is_CNSC' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_is_cnscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_request_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_request_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Request_ID' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_request_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_auth_time() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_auth_timeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Auth_Time' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_auth_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_shop_cbsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_shop_cbscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_Shop_CBSC' in table 'AcShopeeStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_shop_cbscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHP_mtsku_upgraded_status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.SHP_mtsku_upgraded_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHP_MTSKU_Upgraded_Status' in table 'AcShopeeStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.SHP_mtsku_upgraded_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderDownloadAsyncLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.OrderDownloadAsyncLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderDownloadAsyncLimit' in table 'AcShopeeStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.OrderDownloadAsyncLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludePlatformVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.IsIncludePlatformVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludePlatformVoucher' in table 'AcShopeeStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.IsIncludePlatformVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDPlatformVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockIDPlatformVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDPlatformVoucher' in table 'AcShopeeStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockIDPlatformVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDPlatformVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopeeStore.AcStockUOMIDPlatformVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDPlatformVoucher' in table 'AcShopeeStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopeeStore.AcStockUOMIDPlatformVoucherColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyProductMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockArticleNoNull()
            Me(Me.tableAcShopifyProductM.StockArticleNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcShopifyStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcShopifyStore As AcShopifyStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcShopifyStore = CType(Me.Table,AcShopifyStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShopifyStoreID() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AcShopifyStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcShopifyStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShopifyStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AcShopifyStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcShopifyStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyURL' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyAPIKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAPIKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAPIKey' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPIKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyAPIPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAPIPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAPIPassword' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPIPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyAPISharedSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAPISharedSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAPISharedSecret' in table 'AcShopifyStore' is DBNull"& _ 
                            "."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPISharedSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAddress1' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAddress2' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCity' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountry' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountryCode' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountryName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCreatedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCreatedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCreatedAt' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCreatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyUpdatedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyUpdatedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyUpdatedAt' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyUpdatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCustomerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCustomerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCustomerEmail' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCustomerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCurrency' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyDomain' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyEmail' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyGoogleAppsDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyGoogleAppsDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyGoogleAppsDomain' in table 'AcShopifyStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyGoogleAppsDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyGoogleAppsLoginEnabled() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyGoogleAppsLoginEnabledColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyGoogleAppsLoginEnabled' in table 'AcShopifyStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyGoogleAppsLoginEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyID' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyLatitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLatitude' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyLongitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLongitude' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyMoneyFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyMoneyFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyMoneyFormat' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyMoneyFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyMoneyWithCurrencyFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyMoneyWithCurrencyFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyMoneyWithCurrencyFormat' in table 'AcShopifyStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyMoneyWithCurrencyFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyMyShopifyDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyMyShopifyDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyMyShopifyDomain' in table 'AcShopifyStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyMyShopifyDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyPlanName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPlanNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPlanName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPlanNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyHasDiscounts() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyHasDiscountsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyHasDiscounts' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyHasDiscountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyHasGiftCards() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyHasGiftCardsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyHasGiftCards' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyHasGiftCardsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyPlanDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPlanDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPlanDisplayName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPlanDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyPasswordEnabled() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPasswordEnabledColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPasswordEnabled' in table 'AcShopifyStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPasswordEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPhone' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyPrimaryLocale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPrimaryLocaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPrimaryLocale' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPrimaryLocaleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

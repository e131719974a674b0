Partial Public Class ims21550AcSupplierDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupplier As AcSupplierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.AcTaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxID' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.AcTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierNickName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.AcSupplierNickNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupplierNickName' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupplierNickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchasePriceIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcSupplier.PurchasePriceIsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.PurchasePriceIsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPurchaseStockBySKU() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsPurchaseStockBySKUColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsPurchaseStockBySKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSLTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.TaxSLTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxSLTRegistrationNo' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.TaxSLTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSVTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.TaxSVTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxSVTRegistrationNo' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.TaxSVTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.AcTaxIDSSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDSST' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.AcTaxIDSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditTerm() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowExceedCreditTermColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsAllowExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditLimit() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowExceedCreditLimitColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsAllowExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalCreditLimit() As Decimal
            Get
                Return CType(Me(Me.tableAcSupplier.LocalCreditLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupplier.LocalCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupplier.LocalBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupplier.LocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastOrderDataSource() As String
            Get
                Return CType(Me(Me.tableAcSupplier.FastOrderDataSourceColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.FastOrderDataSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark1' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark2' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark3' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark4' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark5' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark6' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark7' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark8' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark9' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierExtraRemark10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.SupplierExtraRemark10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierExtraRemark10' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.SupplierExtraRemark10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePurchaseBySupplierSKU() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsEnablePurchaseBySupplierSKUColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsEnablePurchaseBySupplierSKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePurchaseByLocationZone() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsEnablePurchaseByLocationZoneColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsEnablePurchaseByLocationZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationZoneID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.AcLocationZoneIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationZoneID' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.AcLocationZoneIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePurchaseByMinimumOrderValue() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsEnablePurchaseByMinimumOrderValueColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsEnablePurchaseByMinimumOrderValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinimumOrderValue() As Decimal
            Get
                Return CType(Me(Me.tableAcSupplier.MinimumOrderValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupplier.MinimumOrderValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePurchaseExpiry() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsEnablePurchaseExpiryColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsEnablePurchaseExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseExpiryDays() As Integer
            Get
                Return CType(Me(Me.tableAcSupplier.PurchaseExpiryDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupplier.PurchaseExpiryDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableVoidExpiredPurchase() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsEnableVoidExpiredPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsEnableVoidExpiredPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePurchaseLimit() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsEnablePurchaseLimitColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsEnablePurchaseLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalPurchaseLimit() As Decimal
            Get
                Return CType(Me(Me.tableAcSupplier.LocalPurchaseLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupplier.LocalPurchaseLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalPurchaseBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcSupplier.LocalPurchaseBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupplier.LocalPurchaseBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationZoneDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.AcLocationZoneDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationZoneDesc' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.AcLocationZoneDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.WhatsAppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppID' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.WhatsAppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsMalaysian() As String
            Get
                Return CType(Me(Me.tableAcSupplier.EInvoiceIsMalaysianColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceIsMalaysianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegType() As String
            Get
                Return CType(Me(Me.tableAcSupplier.EInvoiceRegTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_NRIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegNumber_NRICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_NRIC' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegNumber_NRICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_PASSPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegNumber_PASSPORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_PASSPORT' in table 'AcSupplier' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegNumber_PASSPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_BRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegNumber_BRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_BRN' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EInvoiceRegNumber_BRNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

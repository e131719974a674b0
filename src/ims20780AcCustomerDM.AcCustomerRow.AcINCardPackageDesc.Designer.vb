Option Strict Off
Option Explicit On

Partial Public Class ims20780AcCustomerDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCustomerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardPackageDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcINCardPackageDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcINCardPackageDesc' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcINCardPackageDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerIDParentID() As String
            Get
                Return CType(Me(Me.tableAcCustomer.AcCustomerIDParentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.AcCustomerIDParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerIDParentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcCustomerIDParentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerIDParentName' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcCustomerIDParentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSLTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.TaxSLTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxSLTRegistrationNo' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.TaxSLTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSVTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.TaxSVTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxSVTRegistrationNo' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.TaxSVTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcTaxIDSSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDSST' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcTaxIDSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailGroupCusStatementMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcEmailGroupCusStatementMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailGroupCusStatementMID' in table 'AcCustomer' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcEmailGroupCusStatementMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailGroupCusStatementMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcEmailGroupCusStatementMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailGroupCusStatementMDesc' in table 'AcCustomer' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcEmailGroupCusStatementMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockPriceBookMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcStockPriceBookMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockPriceBookMID' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcStockPriceBookMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockPriceBookMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcStockPriceBookMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockPriceBookMDesc' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcStockPriceBookMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.WhatsAppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppID' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.WhatsAppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOptInEReceipt() As String
            Get
                Return CType(Me(Me.tableAcCustomer.IsOptInEReceiptColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.IsOptInEReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOptInPOSEReceiptByEmail() As String
            Get
                Return CType(Me(Me.tableAcCustomer.IsOptInPOSEReceiptByEmailColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.IsOptInPOSEReceiptByEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOptInPOSEReceiptByWhatsApp() As String
            Get
                Return CType(Me(Me.tableAcCustomer.IsOptInPOSEReceiptByWhatsAppColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.IsOptInPOSEReceiptByWhatsAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsMalaysian() As String
            Get
                Return CType(Me(Me.tableAcCustomer.EInvoiceIsMalaysianColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceIsMalaysianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegType() As String
            Get
                Return CType(Me(Me.tableAcCustomer.EInvoiceRegTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_NRIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegNumber_NRICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_NRIC' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegNumber_NRICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_PASSPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegNumber_PASSPORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_PASSPORT' in table 'AcCustomer' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegNumber_PASSPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_BRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegNumber_BRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_BRN' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegNumber_BRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_ARMY() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegNumber_ARMYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_ARMY' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegNumber_ARMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegSSTNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegSSTNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegTourismTaxRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber' in table 'AcCustomer' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegTourismTaxRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcEInvoiceSupplierMSICIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcEInvoiceSupplierMSICIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegBusinessActivityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription' in table 'AcCustomer'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegBusinessActivityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceRegContactNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceRegContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.EInvoiceAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcEInvoiceAddressStateIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcEInvoiceAddressStateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCustomer.AcEInvoiceAddressCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID' in table 'AcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCustomer.AcEInvoiceAddressCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsEnabledTINValidation() As String
            Get
                Return CType(Me(Me.tableAcCustomer.EInvoiceIsEnabledTINValidationColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomer.EInvoiceIsEnabledTINValidationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

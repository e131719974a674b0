Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBuyerRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceBuyerRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBuyerRegType' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceBuyerRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegSSTNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Buyer' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegSSTNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegEmail_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Buyer' in table 'AcSupCreditNoteM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegEmail_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine0_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Supplier' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine0_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine1_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Supplier' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine1_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine2_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Supplier' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine2_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressPostalZone_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Supplier' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressPostalZone_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressCityName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Supplier' in table 'AcSupCreditNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressCityName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressStateID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Supplier' in table 'AcSupCreditNoteM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressStateID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressCountryID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Supplier' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressCountryID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine0_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Buyer' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine0_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine1_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Buyer' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine1_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine2_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Buyer' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressLine2_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressPostalZone_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Buyer' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressPostalZone_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAddressCityName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Buyer' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAddressCityName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressStateID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Buyer' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressStateID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressCountryID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Buyer' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressCountryID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegContactNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber_Supplier' in table 'AcSupCreditNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegContactNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegContactNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber_Buyer' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegContactNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeID' in table 'AcSupCreditNoteM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID_Original() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceValidationUUID_OriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID_Original' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceValidationUUID_OriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCancelReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceCancelReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCancelReason' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceCancelReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDateTime' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIssuerDigitalSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceIssuerDigitalSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIssuerDigitalSignature' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceIssuerDigitalSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceCurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceCurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceBillingFrequencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceBillingFrequencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceBillingFrequencyID' in table 'AcSupCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceBillingFrequencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceBillingPeriodStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodStartDate' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceBillingPeriodStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceBillingPeriodEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodEndDate' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceBillingPeriodEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceItemTaxTypeID_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID_Document' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceItemTaxTypeID_DocumentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

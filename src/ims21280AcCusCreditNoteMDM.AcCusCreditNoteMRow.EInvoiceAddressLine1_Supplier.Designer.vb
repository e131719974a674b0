Option Strict Off
Option Explicit On

Partial Public Class ims21280AcCusCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusCreditNoteMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine1_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Supplier' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine1_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine2_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Supplier' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine2_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressPostalZone_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Supplier' in table 'AcCusCreditNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressPostalZone_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressCityName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Supplier' in table 'AcCusCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressCityName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Supplier' in table 'AcCusCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressCountryID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Supplier' in table 'AcCusCreditNoteM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressCountryID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine0_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Buyer' in table 'AcCusCreditNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine0_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine1_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Buyer' in table 'AcCusCreditNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine1_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine2_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Buyer' in table 'AcCusCreditNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressLine2_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressPostalZone_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Buyer' in table 'AcCusCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressPostalZone_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAddressCityName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Buyer' in table 'AcCusCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAddressCityName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Buyer' in table 'AcCusCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressCountryID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Buyer' in table 'AcCusCreditNoteM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressCountryID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceRegContactNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber_Supplier' in table 'AcCusCreditNoteM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceRegContactNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceRegContactNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber_Buyer' in table 'AcCusCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceRegContactNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceDocumentTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeID' in table 'AcCusCreditNoteM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceDocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID_Original() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceValidationUUID_OriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID_Original' in table 'AcCusCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceValidationUUID_OriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCancelReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceCancelReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCancelReason' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceCancelReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDateTime' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIssuerDigitalSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceIssuerDigitalSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIssuerDigitalSignature' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceIssuerDigitalSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceCurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceCurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceBillingFrequencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceBillingFrequencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceBillingFrequencyID' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceBillingFrequencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceBillingPeriodStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodStartDate' in table 'AcCusCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceBillingPeriodStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceBillingPeriodEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodEndDate' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceBillingPeriodEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceItemTaxTypeID_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID_Document' in table 'AcCusCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceItemTaxTypeID_DocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentTaxAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentTaxAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTotalTaxableAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentTaxExemptionDetails' in table 'AcCusCreditNoteM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceDocumentAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalIncludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalIncludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalIncludingTaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCancelReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceCancelReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCancelReason' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceCancelReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDateTime' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIssuerDigitalSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceIssuerDigitalSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIssuerDigitalSignature' in table 'AcSupInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceIssuerDigitalSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceCurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceCurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceBillingFrequencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceBillingFrequencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceBillingFrequencyID' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceBillingFrequencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceBillingPeriodStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodStartDate' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceBillingPeriodStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceBillingPeriodEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodEndDate' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceBillingPeriodEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceItemTaxTypeID_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID_Document' in table 'AcSupInvoiceM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceItemTaxTypeID_DocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDocumentTaxAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDocumentTaxAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTotalTaxableAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDocumentTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentTaxExemptionDetails' in table 'AcSupInvoiceM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDocumentTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDocumentAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDocumentAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalIncludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalIncludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalIncludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalPayableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTotalPayableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTotalPayableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRoundingAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRoundingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRoundingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoicePaymentModeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoicePaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierBankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceSupplierBankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierBankAccountNumber' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceSupplierBankAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoicePaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePaymentTerms' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoicePaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDate' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDateTime' in table 'AcSupInvoiceM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentReferenceNumber' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoicePrePaymentReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceBillReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillReferenceNumber' in table 'AcSupInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceBillReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsShippingRecipientApplicable() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceIsShippingRecipientApplicableColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceIsShippingRecipientApplicableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsBillingSameAsShipping() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceIsBillingSameAsShippingColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceIsBillingSameAsShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientName' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine0' in table 'AcSupInvoiceM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine1' in table 'AcSupInvoiceM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine2' in table 'AcSupInvoiceM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressPostalZone' in table 'AcSupInvoi"& _ 
                            "ceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressCityName' in table 'AcSupInvoice"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_ShippingRecipient' in table 'AcSupInvoi"& _ 
                            "ceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceDocumentTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceDocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID_Original() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceValidationUUID_OriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID_Original' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceValidationUUID_OriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCancelReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceCancelReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCancelReason' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceCancelReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDateTime' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIssuerDigitalSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceIssuerDigitalSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIssuerDigitalSignature' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceIssuerDigitalSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceCurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceCurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceBillingFrequencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceBillingFrequencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceBillingFrequencyID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceBillingFrequencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceBillingPeriodStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodStartDate' in table 'AcCSM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceBillingPeriodStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceBillingPeriodEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodEndDate' in table 'AcCSM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceBillingPeriodEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceItemTaxTypeID_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID_Document' in table 'AcCSM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceItemTaxTypeID_DocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceDocumentTaxAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDocumentTaxAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTotalTaxableAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceDocumentTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentTaxExemptionDetails' in table 'AcCSM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDocumentTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceDocumentAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceDocumentAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalIncludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalIncludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalIncludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalPayableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceTotalPayableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTotalPayableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRoundingAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceRoundingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceRoundingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoicePaymentModeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoicePaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierBankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceSupplierBankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierBankAccountNumber' in table 'AcCSM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceSupplierBankAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoicePaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePaymentTerms' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoicePaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.EInvoicePrePaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoicePrePaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoicePrePaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoicePrePaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoicePrePaymentDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDateTime' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoicePrePaymentDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoicePrePaymentReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentReferenceNumber' in table 'AcCSM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoicePrePaymentReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceBillReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillReferenceNumber' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceBillReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsShippingRecipientApplicable() As String
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceIsShippingRecipientApplicableColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceIsShippingRecipientApplicableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsBillingSameAsShipping() As String
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceIsBillingSameAsShippingColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceIsBillingSameAsShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientName' in table 'AcCSM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine0' in table 'AcCSM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine1' in table 'AcCSM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine2' in table 'AcCSM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressLine2Column) = value
            End Set
        End Property
        
    End Class
    
End Class

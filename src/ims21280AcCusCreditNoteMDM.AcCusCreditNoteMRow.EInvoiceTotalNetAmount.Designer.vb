Option Strict Off
Option Explicit On

Partial Public Class ims21280AcCusCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusCreditNoteMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalPayableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTotalPayableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTotalPayableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRoundingAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceRoundingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceRoundingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoicePaymentModeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeID' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoicePaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierBankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceSupplierBankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierBankAccountNumber' in table 'AcCusCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceSupplierBankAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoicePaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePaymentTerms' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoicePaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDate' in table 'AcCusCreditNoteM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDateTime' in table 'AcCusCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentReferenceNumber' in table 'AcCusCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoicePrePaymentReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceBillReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillReferenceNumber' in table 'AcCusCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceBillReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsShippingRecipientApplicable() As String
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceIsShippingRecipientApplicableColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceIsShippingRecipientApplicableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsBillingSameAsShipping() As String
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceIsBillingSameAsShippingColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceIsBillingSameAsShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientName' in table 'AcCusCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine0' in table 'AcCusCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine1' in table 'AcCusCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine2' in table 'AcCusCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressPostalZone' in table 'AcCusCre"& _ 
                            "ditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressCityName' in table 'AcCusCredit"& _ 
                            "NoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_ShippingRecipient' in table 'AcCusCred"& _ 
                            "itNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressCountryID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_ShippingRecipient' in table 'AcCusCr"& _ 
                            "editNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientTIN' in table 'AcCusCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegNumber' in table 'AcCusCreditNoteM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegType' in table 'AcCusCreditNoteM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceShippingRecipientRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceCustomsFormReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormReferenceNumber' in table 'AcCusCreditNoteM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceCustomsFormReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIncoterms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceIncotermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIncoterms' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceIncotermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFreeTradeAgreement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceFreeTradeAgreementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFreeTradeAgreement' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceFreeTradeAgreementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAuthorisationNumberForCertifiedExporter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAuthorisationNumberForCertifiedExporterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAuthorisationNumberForCertifiedExporter' in table 'AcCu"& _ 
                            "sCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAuthorisationNumberForCertifiedExporterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormNo2ReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceCustomsFormNo2ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormNo2ReferenceNumber' in table 'AcCusCreditNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceCustomsFormNo2ReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalDiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAdditionalDiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalDiscountAmount' in table 'AcCusCreditNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAdditionalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalFeeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceAdditionalFeeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalFeeAmount' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceAdditionalFeeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesIsEnabled() As String
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceOtherChargesIsEnabledColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceOtherChargesIsEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceOtherChargesAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesAmount' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceOtherChargesAmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

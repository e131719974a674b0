Option Strict Off
Option Explicit On

Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine0' in table 'AcSupPaymen"& _ 
                            "tM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine1' in table 'AcSupPaymen"& _ 
                            "tM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine2' in table 'AcSupPaymen"& _ 
                            "tM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressPostalZone' in table 'AcSupP"& _ 
                            "aymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressCityName' in table 'AcSupPay"& _ 
                            "mentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_ShippingRecipient' in table 'AcSupP"& _ 
                            "aymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressCountryID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_ShippingRecipient' in table 'AcSup"& _ 
                            "PaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientTIN' in table 'AcSupPaymentM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegNumber' in table 'AcSupPaymentM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegType' in table 'AcSupPaymentM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceShippingRecipientRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceCustomsFormReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormReferenceNumber' in table 'AcSupPaymentM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceCustomsFormReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIncoterms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceIncotermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIncoterms' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceIncotermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFreeTradeAgreement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceFreeTradeAgreementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFreeTradeAgreement' in table 'AcSupPaymentM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceFreeTradeAgreementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAuthorisationNumberForCertifiedExporter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAuthorisationNumberForCertifiedExporterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAuthorisationNumberForCertifiedExporter' in table 'AcSu"& _ 
                            "pPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAuthorisationNumberForCertifiedExporterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormNo2ReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceCustomsFormNo2ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormNo2ReferenceNumber' in table 'AcSupPaymentM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceCustomsFormNo2ReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalDiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAdditionalDiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalDiscountAmount' in table 'AcSupPaymentM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAdditionalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalFeeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAdditionalFeeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalFeeAmount' in table 'AcSupPaymentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAdditionalFeeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesIsEnabled() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.EInvoiceOtherChargesIsEnabledColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceOtherChargesIsEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceOtherChargesAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesAmount' in table 'AcSupPaymentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceOtherChargesAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceOtherChargesReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesReason' in table 'AcSupPaymentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceOtherChargesReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSubmissionUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceSubmissionUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSubmissionUUID' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceSubmissionUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceValidationUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceValidationUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceValidationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDateTime' in table 'AcSupPaymentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceValidationDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceValidationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDate' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceValidationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceValidationLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationLink' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceValidationLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupPaymentM.EInvoiceProcessStampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceProcessStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceProcessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessName' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceProcessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceProcessByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessBy' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceProcessByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceProcessStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessStartDate' in table 'AcSupPaymentM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceProcessStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceProcessEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessEndDate' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceProcessEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessLog' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTELBEBEXSelfServiceUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceTELBEBEXSelfServiceUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTELBEBEXSelfServiceUrl' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceTELBEBEXSelfServiceUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowID() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceDocumentOverallFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceDocumentOverallFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateDesc_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Supplier' in table 'AcSupPaymentM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateDesc_SupplierColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

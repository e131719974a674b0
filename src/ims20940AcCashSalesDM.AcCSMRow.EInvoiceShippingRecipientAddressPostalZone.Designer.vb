Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressPostalZone' in table 'AcCSM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressCityName' in table 'AcCSM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceAddressStateID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_ShippingRecipient' in table 'AcCSM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceAddressCountryID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_ShippingRecipient' in table 'AcCSM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientTIN' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegNumber' in table 'AcCSM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceShippingRecipientRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegType' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceShippingRecipientRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceCustomsFormReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormReferenceNumber' in table 'AcCSM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceCustomsFormReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIncoterms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceIncotermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIncoterms' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceIncotermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFreeTradeAgreement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceFreeTradeAgreementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFreeTradeAgreement' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceFreeTradeAgreementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAuthorisationNumberForCertifiedExporter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceAuthorisationNumberForCertifiedExporterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAuthorisationNumberForCertifiedExporter' in table 'AcC"& _ 
                            "SM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceAuthorisationNumberForCertifiedExporterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormNo2ReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceCustomsFormNo2ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormNo2ReferenceNumber' in table 'AcCSM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceCustomsFormNo2ReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalDiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceAdditionalDiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalDiscountAmount' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceAdditionalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalFeeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceAdditionalFeeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalFeeAmount' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceAdditionalFeeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesIsEnabled() As String
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceOtherChargesIsEnabledColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceOtherChargesIsEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceOtherChargesAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesAmount' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceOtherChargesAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceOtherChargesReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesReason' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceOtherChargesReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSubmissionUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceSubmissionUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSubmissionUUID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceSubmissionUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceValidationUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceValidationUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceValidationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDateTime' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceValidationDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceValidationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceValidationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceValidationLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationLink' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceValidationLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStamp() As Integer
            Get
                Return CType(Me(Me.tableAcCSM.EInvoiceProcessStampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceProcessStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceProcessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessName' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceProcessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceProcessByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessBy' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceProcessByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceProcessStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessStartDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceProcessStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceProcessEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessEndDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceProcessEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessLog' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTELBEBEXSelfServiceUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EInvoiceTELBEBEXSelfServiceUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTELBEBEXSelfServiceUrl' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EInvoiceTELBEBEXSelfServiceUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowID() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcEInvoiceDocumentOverallFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceDocumentOverallFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceAddressStateDesc_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Supplier' in table 'AcCSM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceAddressStateDesc_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceAddressStateDesc_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Buyer' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceAddressStateDesc_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceAddressStateDesc_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_ShippingRecipient' in table 'AcCSM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceAddressStateDesc_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoiceDocumentTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeDesc' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoiceDocumentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcEInvoicePaymentModeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeDesc' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcEInvoicePaymentModeDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

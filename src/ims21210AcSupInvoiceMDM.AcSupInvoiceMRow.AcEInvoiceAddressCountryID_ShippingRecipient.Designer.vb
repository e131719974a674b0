Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressCountryID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_ShippingRecipient' in table '"& _ 
                            "AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientTIN' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegNumber' in table 'AcSupInvoiceM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegType' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceShippingRecipientRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceCustomsFormReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormReferenceNumber' in table 'AcSupInvoiceM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceCustomsFormReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIncoterms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceIncotermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIncoterms' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceIncotermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFreeTradeAgreement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceFreeTradeAgreementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFreeTradeAgreement' in table 'AcSupInvoiceM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceFreeTradeAgreementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAuthorisationNumberForCertifiedExporter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAuthorisationNumberForCertifiedExporterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAuthorisationNumberForCertifiedExporter' in table 'AcS"& _ 
                            "upInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAuthorisationNumberForCertifiedExporterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormNo2ReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceCustomsFormNo2ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormNo2ReferenceNumber' in table 'AcSupInvoiceM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceCustomsFormNo2ReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalDiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAdditionalDiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalDiscountAmount' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAdditionalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAdditionalFeeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAdditionalFeeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAdditionalFeeAmount' in table 'AcSupInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAdditionalFeeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesIsEnabled() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceOtherChargesIsEnabledColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceOtherChargesIsEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceOtherChargesAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesAmount' in table 'AcSupInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceOtherChargesAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceOtherChargesReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesReason' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceOtherChargesReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSubmissionUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceSubmissionUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSubmissionUUID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceSubmissionUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceValidationUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceValidationUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceValidationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDateTime' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceValidationDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceValidationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDate' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceValidationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceValidationLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationLink' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceValidationLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceProcessStampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceProcessStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceProcessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessName' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceProcessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceProcessByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessBy' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceProcessByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceProcessStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessStartDate' in table 'AcSupInvoiceM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceProcessStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceProcessEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessEndDate' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceProcessEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessLog' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTELBEBEXSelfServiceUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceTELBEBEXSelfServiceUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTELBEBEXSelfServiceUrl' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceTELBEBEXSelfServiceUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowID() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentOverallFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentOverallFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateDesc_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Supplier' in table 'AcSupInvoiceM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateDesc_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateDesc_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Buyer' in table 'AcSupInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateDesc_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateDesc_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_ShippingRecipient' in table 'AcSupInv"& _ 
                            "oiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateDesc_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeDesc' in table 'AcSupInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoicePaymentModeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeDesc' in table 'AcSupInvoiceM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoicePaymentModeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeDesc_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceItemTaxTypeDesc_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeDesc_Document' in table 'AcSupInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceItemTaxTypeDesc_DocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceMatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMatchType' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceMatchTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

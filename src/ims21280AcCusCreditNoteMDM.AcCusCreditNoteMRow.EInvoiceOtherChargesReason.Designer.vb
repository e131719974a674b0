Option Strict Off
Option Explicit On

Partial Public Class ims21280AcCusCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusCreditNoteMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceOtherChargesReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceOtherChargesReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceOtherChargesReason' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceOtherChargesReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSubmissionUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceSubmissionUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSubmissionUUID' in table 'AcCusCreditNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceSubmissionUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceValidationUUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceValidationUUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceValidationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDateTime' in table 'AcCusCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceValidationDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceValidationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationDate' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceValidationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceValidationLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationLink' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceValidationLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStamp() As Integer
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceProcessStampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceProcessStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceProcessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessName' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceProcessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceProcessByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessBy' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceProcessByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceProcessStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessStartDate' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceProcessStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceProcessEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessEndDate' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceProcessEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceProcessLog' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTELBEBEXSelfServiceUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceTELBEBEXSelfServiceUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTELBEBEXSelfServiceUrl' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceTELBEBEXSelfServiceUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowID() As String
            Get
                Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceDocumentOverallFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceDocumentOverallFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateDesc_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Supplier' in table 'AcCusCreditNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateDesc_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateDesc_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_Buyer' in table 'AcCusCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateDesc_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateDesc_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc_ShippingRecipient' in table 'AcCusC"& _ 
                            "reditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceAddressStateDesc_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceDocumentTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeDesc' in table 'AcCusCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceDocumentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoicePaymentModeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeDesc' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoicePaymentModeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeDesc_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcEInvoiceItemTaxTypeDesc_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeDesc_Document' in table 'AcCusCreditNoteM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcEInvoiceItemTaxTypeDesc_DocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceMatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMatchType' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceMatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMatchDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceMatchDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMatchDocumentNo' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceMatchDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMatchReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceMatchReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMatchReferenceNumber' in table 'AcCusCreditNoteM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceMatchReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePeppolReceiverID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoicePeppolReceiverIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePeppolReceiverID' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoicePeppolReceiverIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolTransactionMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.AcPeppolTransactionMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionMID' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.AcPeppolTransactionMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolGalsaroSyncDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolGalsaroSyncDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolGalsaroSyncDateTime' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolGalsaroSyncDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncomingPeppolRequest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.IsIncomingPeppolRequestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncomingPeppolRequest' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.IsIncomingPeppolRequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolStatus' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolCustomizationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolCustomizationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolCustomizationID' in table 'AcCusCreditNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolCustomizationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSenderID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolSenderIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSenderID' in table 'AcCusCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolSenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSubmissionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolSubmissionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSubmissionType' in table 'AcCusCreditNoteM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolSubmissionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationQRImg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.EInvoiceValidationQRImgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationQRImg' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.EInvoiceValidationQRImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolPaymentTNC_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolPaymentTNC_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPaymentTNC_Supplier' in table 'AcCusCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolPaymentTNC_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolInvoiceReferenceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusCreditNoteM.PeppolInvoiceReferenceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceReferenceID' in table 'AcCusCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCreditNoteM.PeppolInvoiceReferenceIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

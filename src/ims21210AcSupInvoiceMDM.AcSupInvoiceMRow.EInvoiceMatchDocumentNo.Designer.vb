Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcSupInvoiceMRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceMatchDocumentNo() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceMatchDocumentNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMatchDocumentNo' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.EInvoiceMatchDocumentNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceMatchReferenceNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceMatchReferenceNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMatchReferenceNumber' in table 'AcSupInvoiceM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.EInvoiceMatchReferenceNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AdvanceCostCalculationMethod() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.AdvanceCostCalculationMethodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdvanceCostCalculationMethod' in table 'AcSupInvoiceM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.AdvanceCostCalculationMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentItemAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.DocumentItemAdvanceCostAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupInvoiceM.DocumentItemAdvanceCostAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentItemLocalAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.DocumentItemLocalAdvanceCostAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupInvoiceM.DocumentItemLocalAdvanceCostAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.AcStockDepartmentIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.AcStockDepartmentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoicePeppolReceiverID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoicePeppolReceiverIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePeppolReceiverID' in table 'AcSupInvoiceM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.EInvoicePeppolReceiverIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPeppolTransactionMID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.AcPeppolTransactionMIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionMID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.AcPeppolTransactionMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolGalsaroSyncDateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolGalsaroSyncDateTimeColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolGalsaroSyncDateTime' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupInvoiceM.PeppolGalsaroSyncDateTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsIncomingPeppolRequest() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.IsIncomingPeppolRequestColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncomingPeppolRequest' in table 'AcSupInvoiceM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAcSupInvoiceM.IsIncomingPeppolRequestColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolStatus' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolCustomizationID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolCustomizationIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolCustomizationID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolCustomizationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSenderID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolSenderIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSenderID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolSenderIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSubmissionType() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolSubmissionTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSubmissionType' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolSubmissionTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceValidationQRImg() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceValidationQRImgColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationQRImg' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.EInvoiceValidationQRImgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolPaymentTNC_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolPaymentTNC_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPaymentTNC_Supplier' in table 'AcSupInvoiceM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolPaymentTNC_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolInvoiceReferenceID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolInvoiceReferenceIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceReferenceID' in table 'AcSupInvoiceM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolInvoiceReferenceIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceCurrencyID_Invoice() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceCurrencyID_InvoiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID_Invoice' in table 'AcSupInvoiceM' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.AcEInvoiceCurrencyID_InvoiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceCurrencyID_Tax() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceCurrencyID_TaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID_Tax' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.AcEInvoiceCurrencyID_TaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolInvoicePaymentDueDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolInvoicePaymentDueDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoicePaymentDueDate' in table 'AcSupInvoiceM' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupInvoiceM.PeppolInvoicePaymentDueDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPeppolBillingFrequencyID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.AcPeppolBillingFrequencyIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolBillingFrequencyID' in table 'AcSupInvoiceM' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.AcPeppolBillingFrequencyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolInvoiceNote() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolInvoiceNoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceNote' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolInvoiceNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolPurchaseOrderReference() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolPurchaseOrderReferenceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPurchaseOrderReference' in table 'AcSupInvoiceM' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolPurchaseOrderReferenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSupplierBankAccountName() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolSupplierBankAccountNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSupplierBankAccountName' in table 'AcSupInvoiceM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolSupplierBankAccountNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolOtherDetailsReason() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolOtherDetailsReasonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolOtherDetailsReason' in table 'AcSupInvoiceM' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolOtherDetailsReasonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolFileSourceSystem() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolFileSourceSystemColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolFileSourceSystem' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolFileSourceSystemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField1' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField2' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField3' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField4' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField5() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField5' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField6() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField6' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField7() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField7' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField8() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField8' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField9() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupInvoiceM.PeppolReserveField9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField9' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupInvoiceM.PeppolReserveField9Column) = value
            End Set
        End Property

    End Class

End Class

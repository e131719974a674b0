Partial Public Class ims25270AcCusRefundNoteMDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcCusRefundNoteMRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSenderID() As String
            Get
                ' The Try wraps only the cast. When the cell holds DBNull, CType throws
                ' InvalidCastException, which is rethrown as StrongTypingException naming the
                ' column and table, with the original kept as the inner exception. The getter
                ' never returns Nothing or an empty string for an empty cell, so a caller that may
                ' meet one must test for DBNull first.
                Try
                    ' An empty string reads back normally. Only a DBNull cell makes this getter
                    ' throw.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolSenderIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated here. Any other exception from the
                    ' row indexer, such as reading a deleted row, passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSenderID' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The write goes through the DataRow indexer. It converts the value to the
                ' column's DataType, enforces the column's constraints, raises the table's
                ' column-change events and marks an unchanged row as Modified. A value the column
                ' rejects throws from the indexer.
                Me(Me.tableAcCusRefundNoteM.PeppolSenderIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSubmissionType() As String
            Get
                Try
                    ' The submission type is returned exactly as stored. No trimming, case change
                    ' or lookup is applied.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolSubmissionTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSubmissionType' in table 'AcCusRefundNoteM' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolSubmissionTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceValidationQRImg() As String
            Get
                Try
                    ' The QR image is held as text in a string column. This getter returns the
                    ' stored text unchanged and does not decode it.
                    Return CType(Me(Me.tableAcCusRefundNoteM.EInvoiceValidationQRImgColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationQRImg' in table 'AcCusRefundNoteM' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.EInvoiceValidationQRImgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolPaymentTNC_Supplier() As String
            Get
                Try
                    ' Payment terms are kept as free text with no length or format check of their
                    ' own. Any limit comes from the column definition.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolPaymentTNC_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPaymentTNC_Supplier' in table 'AcCusRefundNoteM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolPaymentTNC_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolInvoiceReferenceID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolInvoiceReferenceIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceReferenceID' in table 'AcCusRefundNoteM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolInvoiceReferenceIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceCurrencyID_Invoice() As String
            Get
                Try
                    ' The invoice currency and the tax currency are separate columns. Nothing here
                    ' keeps them equal, so a note may carry a different code in each.
                    Return CType(Me(Me.tableAcCusRefundNoteM.AcEInvoiceCurrencyID_InvoiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID_Invoice' in table 'AcCusRefundNoteM' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.AcEInvoiceCurrencyID_InvoiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceCurrencyID_Tax() As String
            Get
                Try
                    ' This code is written independently of the invoice currency. Any rule linking
                    ' the two has to be applied by the caller.
                    Return CType(Me(Me.tableAcCusRefundNoteM.AcEInvoiceCurrencyID_TaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID_Tax' in table 'AcCusRefundNoteM' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.AcEInvoiceCurrencyID_TaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolInvoicePaymentDueDate() As Date
            Get
                Try
                    ' Date is a value type, so an empty due date cannot come back as Nothing or as
                    ' a default such as Date.MinValue. DBNull here always ends in
                    ' StrongTypingException.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolInvoicePaymentDueDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoicePaymentDueDate' in table 'AcCusRefundNoteM' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' The Date is stored as passed. This setter neither trims the time of day nor
                ' converts time zones.
                Me(Me.tableAcCusRefundNoteM.PeppolInvoicePaymentDueDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPeppolBillingFrequencyID() As String
            Get
                Try
                    ' The billing frequency is stored as a string ID. It is not checked against
                    ' any list on write.
                    Return CType(Me(Me.tableAcCusRefundNoteM.AcPeppolBillingFrequencyIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolBillingFrequencyID' in table 'AcCusRefundNoteM' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.AcPeppolBillingFrequencyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolInvoiceNote() As String
            Get
                Try
                    ' The note text is stored as given. An empty string and DBNull remain
                    ' different states.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolInvoiceNoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceNote' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolInvoiceNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolPurchaseOrderReference() As String
            Get
                Try
                    ' The purchase order reference is a plain string. No link to another row is
                    ' enforced here.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolPurchaseOrderReferenceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPurchaseOrderReference' in table 'AcCusRefundNoteM' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolPurchaseOrderReferenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSupplierBankAccountName() As String
            Get
                Try
                    ' The bank account name is stored as plain text without normalisation.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolSupplierBankAccountNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSupplierBankAccountName' in table 'AcCusRefundNoteM' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolSupplierBankAccountNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolOtherDetailsReason() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolOtherDetailsReasonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolOtherDetailsReason' in table 'AcCusRefundNoteM' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolOtherDetailsReasonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolFileSourceSystem() As String
            Get
                Try
                    ' The source system value is returned as stored. The getter assigns it no
                    ' meaning.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolFileSourceSystemColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolFileSourceSystem' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolFileSourceSystemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField1() As String
            Get
                Try
                    ' The ten reserve fields share one rule. Each is an independent String column,
                    ' a read throws only on DBNull, and writing one never touches another.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField1' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField2' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField3' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField4' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField5() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField5' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField6() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField6' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField7() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField7' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField8() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField8' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField9() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField9' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolReserveField10() As String
            Get
                Try
                    ' The last reserve field behaves exactly like the other nine, with no extra
                    ' checks.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolReserveField10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField10' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolReserveField10Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSubmissionCallbackUrl() As String
            Get
                Try
                    ' The callback URL is stored as plain text. Neither this getter nor the setter
                    ' checks its format.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolSubmissionCallbackUrlColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSubmissionCallbackUrl' in table 'AcCusRefundNoteM' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolSubmissionCallbackUrlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPeppolTransactionDID() As String
            Get
                Try
                    ' The transaction ID is kept as a string and is not checked for uniqueness
                    ' here, so duplicates are possible unless the table adds a constraint.
                    Return CType(Me(Me.tableAcCusRefundNoteM.AcPeppolTransactionDIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionDID' in table 'AcCusRefundNoteM' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.AcPeppolTransactionDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolOriginalInvoiceNo() As String
            Get
                Try
                    ' The original invoice number is a plain string. No row holding that invoice
                    ' is looked up or required.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolOriginalInvoiceNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolOriginalInvoiceNo' in table 'AcCusRefundNoteM' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolOriginalInvoiceNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSellerItemName() As String
            Get
                Try
                    ' The item name and item ID are set independently. Changing one leaves the
                    ' other as it was.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolSellerItemNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSellerItemName' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolSellerItemNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolSellerItemID() As String
            Get
                Try
                    ' The item ID is a string, so leading zeros and letters are kept exactly as
                    ' written.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolSellerItemIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSellerItemID' in table 'AcCusRefundNoteM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolSellerItemIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PeppolPurchaseOrderLineReference() As String
            Get
                Try
                    ' This line-level reference is separate from the document-level purchase order
                    ' reference, and neither is copied into the other.
                    Return CType(Me(Me.tableAcCusRefundNoteM.PeppolPurchaseOrderLineReferenceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPurchaseOrderLineReference' in table 'AcCusRefundNoteM' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcCusRefundNoteM.PeppolPurchaseOrderLineReferenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceItemTotalIncludingTax() As Decimal
            Get
                Try
                    ' Decimal is also a value type, so an empty total throws instead of reading as
                    ' zero. A stored 0D reads back as 0, while DBNull throws, which keeps a
                    ' missing amount apart from a real zero.
                    Return CType(Me(Me.tableAcCusRefundNoteM.EInvoiceItemTotalIncludingTaxColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemTotalIncludingTax' in table 'AcCusRefundNoteM' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' No rounding or scale is applied here. For example, 12.345D is handed to the
                ' column as 12.345, and any further conversion is left to the column's DataType.
                Me(Me.tableAcCusRefundNoteM.EInvoiceItemTotalIncludingTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentDiscountTypeNull() As Boolean
            ' True only when the cell holds DBNull. Test this before reading the column through a
            ' typed getter of the form used above, because such getters throw on DBNull rather
            ' than return a default.
            Return Me.IsNull(Me.tableAcCusRefundNoteM.DocumentDiscountTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentDiscountTypeNull()
            ' Convert.DBNull is the same value as DBNull.Value. If the column disallows nulls, the
            ' indexer rejects this with NoNullAllowedException. Otherwise the write counts as a
            ' change and marks an unchanged row as Modified.
            Me(Me.tableAcCusRefundNoteM.DocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRefDocumentNoNull() As Boolean
            ' The reference number is empty only when it holds DBNull. An empty string is a stored
            ' value and makes this return False.
            Return Me.IsNull(Me.tableAcCusRefundNoteM.RefDocumentNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRefDocumentNoNull()
            ' Clearing goes through the same indexer as any write, so column-change events fire
            ' and the row state changes just as for an ordinary assignment.
            Me(Me.tableAcCusRefundNoteM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentRemarkNull() As Boolean
            ' An empty string does not count as null here. Only DBNull makes this return True.
            Return Me.IsNull(Me.tableAcCusRefundNoteM.DocumentRemarkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentRemarkNull()
            ' Sets the remark to DBNull rather than to an empty string, so IsDocumentRemarkNull
            ' returns True afterwards.
            Me(Me.tableAcCusRefundNoteM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark1Null() As Boolean
            ' True only for DBNull. Whitespace or an empty string returns False.
            Return Me.IsNull(Me.tableAcCusRefundNoteM.ExtraRemark1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark1Null()
            ' After this call IsExtraRemark1Null returns True. The stored value is DBNull, not
            ' Nothing.
            Me(Me.tableAcCusRefundNoteM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class

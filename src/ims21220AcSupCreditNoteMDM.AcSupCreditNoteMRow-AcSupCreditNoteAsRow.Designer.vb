Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits DataSet


    Partial Public Class AcSupCreditNoteMRow
        Inherits DataRow


        ''' <summary>
        ''' IsNull tests for DBNull. Check it before reading a typed property of the same column,
        ''' because a cast from DBNull to a typed value cannot succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcPeppolTransactionDIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSupCreditNoteM.AcPeppolTransactionDIDColumn)
        End Function

        ''' <summary>
        ''' This stores DBNull, not an empty string, so IsAcPeppolTransactionDIDNull returns True
        ''' afterwards. The assignment goes through the DataRow indexer, so column change events
        ''' fire just as they do for any other value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcPeppolTransactionDIDNull()
            Me(Me.tableAcSupCreditNoteM.AcPeppolTransactionDIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPeppolOriginalInvoiceNoNull() As Boolean
            Return Me.IsNull(Me.tableAcSupCreditNoteM.PeppolOriginalInvoiceNoColumn)
        End Function

        ''' <summary>
        ''' DBNull and an empty string stay distinct here. Code that needs "no original invoice"
        ''' must test with IsPeppolOriginalInvoiceNoNull, not compare with an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPeppolOriginalInvoiceNoNull()
            Me(Me.tableAcSupCreditNoteM.PeppolOriginalInvoiceNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPeppolSellerItemNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSupCreditNoteM.PeppolSellerItemNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPeppolSellerItemNameNull()
            Me(Me.tableAcSupCreditNoteM.PeppolSellerItemNameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPeppolSellerItemIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSupCreditNoteM.PeppolSellerItemIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPeppolSellerItemIDNull()
            Me(Me.tableAcSupCreditNoteM.PeppolSellerItemIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPeppolPurchaseOrderLineReferenceNull() As Boolean
            Return Me.IsNull(Me.tableAcSupCreditNoteM.PeppolPurchaseOrderLineReferenceColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPeppolPurchaseOrderLineReferenceNull()
            Me(Me.tableAcSupCreditNoteM.PeppolPurchaseOrderLineReferenceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The total may legitimately be DBNull, so test IsEInvoiceItemTotalIncludingTaxNull before
        ''' using the value in any sum.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceItemTotalIncludingTaxNull() As Boolean
            Return Me.IsNull(Me.tableAcSupCreditNoteM.EInvoiceItemTotalIncludingTaxColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceItemTotalIncludingTaxNull()
            Me(Me.tableAcSupCreditNoteM.EInvoiceItemTotalIncludingTaxColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The getter has no DBNull guard. If the column holds DBNull, the cast raises
        ''' InvalidCastException instead of StrongTypingException. The flag is kept as a String, and
        ''' the setter stores whatever text it is given without checking it.
        ''' </summary>
        Public Property IsSVDP() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.IsSVDPColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteM.IsSVDPColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class AcSupCreditNoteAsRow
        Inherits DataRow

        ''' <summary>
        ''' Only ADO.NET supplies a DataRowBuilder, so rows of this type come from the owning table,
        ''' not from direct construction. The cast fails with InvalidCastException if the row's
        ''' table is not an AcSupCreditNoteAsDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupCreditNoteAs = CType(Me.Table, AcSupCreditNoteAsDataTable)
        End Sub

        ''' <summary>
        ''' Getters without a Try block, such as this one, assume the column never holds DBNull.
        ''' Reading DBNull here raises a bare InvalidCastException that names neither the column nor
        ''' the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcSupCreditNoteAsID() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.AcSupCreditNoteAsIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AcSupCreditNoteAsIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This value links the line to its credit note header. It is stored as given, and nothing
        ''' in this class checks that a matching header row exists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcSupCreditNoteMID() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.AcSupCreditNoteMIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AcSupCreditNoteMIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemNoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcSupCreditNoteAs.ItemNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The column is Decimal rather than Integer, so a value such as 1.5 can be stored between
        ''' 1 and 2 without renumbering existing lines.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemDisplaySeqColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemDisplaySeqColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MatchType() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.MatchTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.MatchTypeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MatchDocumentNo() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.MatchDocumentNoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.MatchDocumentNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading DBNull here throws, because Date is a value type and cannot hold a null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MatchDocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.MatchDocumentDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupCreditNoteAs.MatchDocumentDateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcTermID() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.AcTermIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AcTermIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ItemAmount, ItemAppliedAmount and ItemBalanceAmount are separate columns. No setter here
        ''' recalculates one from the others, so the caller must keep them consistent when any of
        ''' them changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemAppliedAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemAppliedAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemAppliedAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemBalanceAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemBalanceAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark1() As String
            Get
                ' The Try block exists only to turn a DBNull cast failure into
                ' StrongTypingException with the column and table named. The original
                ' InvalidCastException is kept as the inner exception. Test for DBNull first where
                ' the column may be empty.
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.ItemRemark1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ItemRemark1' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.ItemRemark1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.ItemRemark2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ItemRemark2' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.ItemRemark2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.CreateByColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreateBy' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.CreateByColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The guard reports DBNull as StrongTypingException. DateTime.MinValue is never
        ''' substituted for a missing value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.CreateDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreateDate' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupCreditNoteAs.CreateDateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.EditByColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EditBy' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.EditByColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.EditDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EditDate' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupCreditNoteAs.EditDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This getter is unguarded, so the row must carry a value in this column before it is
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcSupCreditNoteAs.StampColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TermDays() As Integer
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.TermDaysColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcSupCreditNoteAs.TermDaysColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MatchReferenceNumber() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.MatchReferenceNumberColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.MatchReferenceNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The rate is stored as given, and nothing here rejects zero or a negative value. The
        ''' currency amount columns below are not recalculated when it changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemCurrencyRateColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemCurrencyRateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The currency amount, applied and balance columns mirror the three local amount columns,
        ''' but each is set separately. Changing ItemCurrencyRate does not update them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemCurrencyAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemCurrencyAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemCurrencyAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemCurrencyAppliedAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemCurrencyAppliedAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemCurrencyAppliedAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemCurrencyBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemCurrencyBalanceAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemCurrencyBalanceAmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Gain, loss and the combined gain or loss are three independent columns. Setting one
        ''' never adjusts the other two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemExchangeGainAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemExchangeGainAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemExchangeGainAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemExchangeLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemExchangeLossAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemExchangeLossAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemExchangeGainLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemExchangeGainLossAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemExchangeGainLossAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcTaxIDRealizedGainLoss() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.AcTaxIDRealizedGainLossColumn), String)
                Catch e As InvalidCastException
                    ' The message is split across two lines only for length; at run time it reads
                    ' as one sentence.
                    Throw New StrongTypingException("The value for column 'AcTaxIDRealizedGainLoss' in table 'AcSupCreditNoteAs' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AcTaxIDRealizedGainLossColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull and zero are different states here. DBNull raises StrongTypingException, while a
        ''' stored zero is returned as a normal value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MatchDocumentCurrencyRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.MatchDocumentCurrencyRateColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MatchDocumentCurrencyRate' in table 'AcSupCreditNoteAs' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.MatchDocumentCurrencyRateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter is unguarded and returns the raw text of the flag. Any comparison against it
        ''' must match the exact stored text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsBadDebtRelief() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.IsBadDebtReliefColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.IsBadDebtReliefColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull here raises StrongTypingException. A line with no tax code must therefore be
        ''' tested for DBNull before this property is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcTaxID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupCreditNoteAs.AcTaxIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcTaxID' in table 'AcSupCreditNoteAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AcTaxIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The GST inclusive flag is text, not Boolean. It is returned exactly as stored, with no
        ''' parsing or trimming.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemIsGSTInclusiveColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.ItemIsGSTInclusiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The percentage is stored alone. Changing it does not recompute ItemGSTAmount or either
        ''' total column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemGSTPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemGSTPercentColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemGSTPercentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The totals with GST, without GST and the GST amount are independent columns. No setter
        ''' derives one from another, so a caller that changes one must set the others as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemTotalPriceWithGSTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemTotalPriceWithGSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemTotalPriceWithoutGSTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemTotalPriceWithoutGSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemGSTAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemGSTAmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The local GST and local total columns are stored separately from the document currency
        ''' columns. No conversion through ItemCurrencyRate happens in these accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemLocalGSTAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemLocalGSTAmountColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemLocalTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemLocalTotalPriceWithGSTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemLocalTotalPriceWithGSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemLocalTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.ItemLocalTotalPriceWithoutGSTColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupCreditNoteAs.ItemLocalTotalPriceWithoutGSTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Account numbers are plain strings with no DBNull guard, so each line must have both
        ''' account numbers set before they are read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AccountNoItem() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.AccountNoItemColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AccountNoItemColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AccountNoGST() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteAs.AccountNoGSTColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupCreditNoteAs.AccountNoGSTColumn) = value
            End Set
        End Property

    End Class

End Class

' Gives typed access to rows of a DataSet. Each method or property reads or writes one named
' column through the DataRow indexer, using the column object held in the row's cached table field
' rather than looking the column up by name. The AcCusReceiptPDCMRow part pairs an Is...Null test
' with a Set...Null writer for each optional column: callers test a column before reading its
' typed value, and clear it by storing DBNull. AcCusReceiptPDCPayRow caches its typed table once
' in its constructor, and each accessor shown goes through that field. Its getters come in two
' kinds: plain casts that throw InvalidCastException on DBNull, and wrapped casts that rethrow as
' StrongTypingException naming the column. Setters pass values straight to the indexer, so the
' table's events, constraints and row-state tracking apply to every write.
Partial Public Class ims22120AcCusReceiptPDCMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusReceiptPDCMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' IsNull reads the row's default version, so a row in the middle of BeginEdit is judged by
        ''' its proposed value. A DBNull written but not yet ended or cancelled already makes this
        ''' return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentDiscountTypeNull() As Boolean
            ' IsNull returns True only for DBNull, which is the value the matching Set...Null
            ' method writes. Make this check before casting the column's value to its typed form.
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.DocumentDiscountTypeColumn)
        End Function
        
        ''' <summary>
        ''' On an Unchanged row this write moves RowState to Modified and keeps the old value as the
        ''' Original version. RejectChanges can therefore bring the cleared value back until
        ''' AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentDiscountTypeNull()
            ' Convert.DBNull is the same object as DBNull.Value, the value that IsNull tests for.
            ' The write goes through the row indexer. It throws NoNullAllowedException if the
            ' column does not allow DBNull, and DeletedRowInaccessibleException on a deleted row.
            Me(Me.tableAcCusReceiptPDCM.DocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column passed to IsNull comes from tableAcCusReceiptPDCM. IsNull throws
        ''' ArgumentException for a column that belongs to a different table, so that field has to
        ''' refer to the table this row lives in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCountryIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.AcCountryIDColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the column raises the table's ColumnChanging event with DBNull as the proposed
        ''' value. A handler that throws there stops the write, and the old value stays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCountryIDNull()
            Me(Me.tableAcCusReceiptPDCM.AcCountryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull tests only the stored value and does not consult AllowDBNull. A column whose
        ''' DefaultValue is DBNull therefore reports True on a freshly created row until something
        ''' is written to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBusinessRegisterNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.BusinessRegisterNumberColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit this write lands in the proposed version only. CancelEdit discards it
        ''' and EndEdit commits it, so the cleared state is not final until the edit ends.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBusinessRegisterNumberNull()
            Me(Me.tableAcCusReceiptPDCM.BusinessRegisterNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a deleted row, IsNull cannot read the current value and throws
        ''' DeletedRowInaccessibleException. Check RowState first when deleted rows may be present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusSalesOrderMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.AcCusSalesOrderMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusSalesOrderMIDNull()
            Me(Me.tableAcCusReceiptPDCM.AcCusSalesOrderMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull filled from the database and DBNull written by the matching Set method are the
        ''' same object. This check therefore cannot tell a value that was never loaded from one
        ''' cleared in memory; RowState shows that difference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcTaxIDDepositNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.AcTaxIDDepositColumn)
        End Function
        
        ''' <summary>
        ''' ColumnChanged fires after the value is stored, so a handler attached there already sees
        ''' IsAcTaxIDDepositNull return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcTaxIDDepositNull()
            Me(Me.tableAcCusReceiptPDCM.AcTaxIDDepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A column that merely holds DBNull never makes IsNull throw. Its exceptions come from the
        ''' row's state or from a wrong or Nothing column, so it is a read that works for any stored
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchPaymentItemReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.MatchPaymentItemReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchPaymentItemReferenceNumberNull()
            Me(Me.tableAcCusReceiptPDCM.MatchPaymentItemReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null method here reads one column and each Set...Null method writes one.
        ''' Clearing several fields takes one call per field, and each call raises its own change
        ''' events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchDocumentNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.MatchDocumentNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchDocumentNumberNull()
            Me(Me.tableAcCusReceiptPDCM.MatchDocumentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataAdapter fills SQL NULL as DBNull, so a row loaded from a query whose source had NULL
        ''' in this column reports True here without any Set call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusReceiptMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.AcCusReceiptMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusReceiptMIDNull()
            Me(Me.tableAcCusReceiptPDCM.AcCusReceiptMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Date variable cannot hold DBNull, so the absence of this date exists only in the row.
        ''' Once the value is read into a Date the absence is lost, which is why the test has to
        ''' come first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchAcCusReceiptMIDDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.MatchAcCusReceiptMIDDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchAcCusReceiptMIDDateNull()
            Me(Me.tableAcCusReceiptPDCM.MatchAcCusReceiptMIDDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test neither casts nor boxes the stored value, so it behaves the same whatever the
        ''' column's DataType is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExportDeclarationNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.ExportDeclarationNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExportDeclarationNumberNull()
            Me(Me.tableAcCusReceiptPDCM.ExportDeclarationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Two columns cleared by two calls are not changed together as one step. Wrapping both
        ''' writes in BeginEdit and EndEdit lets CancelEdit undo them as a pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBusinessGSTRegistrationNoNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.BusinessGSTRegistrationNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBusinessGSTRegistrationNoNull()
            Me(Me.tableAcCusReceiptPDCM.BusinessGSTRegistrationNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This column needs a three-way test: DBNull, which this method reports, and the stored
        ''' values, which a caller should read only after this returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsClearedNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.IsClearedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsClearedNull()
            ' IsCleared is set to DBNull here, which is a state of its own. IsIsClearedNull
            ' reports True only for this state, not for any stored cleared or uncleared value.
            Me(Me.tableAcCusReceiptPDCM.IsClearedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The answer holds only at the moment of the call. A later write can clear the date, so
        ''' test again right before each read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChequeDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.ChequeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChequeDateNull()
            ' Once this runs, IsChequeDateNull reports True until a new date is assigned.
            Me(Me.tableAcCusReceiptPDCM.ChequeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here, so any stored text, including text a user may consider
        ''' blank, makes this return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSSTExemptionCertNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCusReceiptPDCM.SSTExemptionCertNumberColumn)
        End Function
        
        ''' <summary>
        ''' After AcceptChanges, the DBNull written here also becomes the Original value, and
        ''' RejectChanges can no longer restore the earlier number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSSTExemptionCertNumberNull()
            Me(Me.tableAcCusReceiptPDCM.SSTExemptionCertNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcCusReceiptPDCPayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A row built here starts out Detached. It joins the table's Rows only when it is added,
        ''' and constraints such as unique keys are checked at that add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table through rb, and Me.Table returns
            ' that table only after it has run, so this call has to come before the cast below.
            MyBase.New(rb)
            ' The cast runs once, when the row is built, so a row placed in any table other than
            ' AcCusReceiptPDCPayDataTable fails here with InvalidCastException rather than at its
            ' first column access. Every accessor below relies on this field. The constructor is
            ' Friend, so rows are created inside this assembly through the table, which supplies
            ' the DataRowBuilder.
            Me.tableAcCusReceiptPDCPay = CType(Me.Table,AcCusReceiptPDCPayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusReceiptPDCPayID() As String
            Get
                ' This getter has no Try block, so a DBNull value comes out as a bare
                ' InvalidCastException with no column name in it. The same applies to every getter
                ' in this class without a Try block: those columns must hold a value before they
                ' are read. On a row that has been deleted but not yet accepted, any read of the
                ' current value throws DeletedRowInaccessibleException.
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcCusReceiptPDCPayIDColumn),String)
            End Get
            Set
                ' Assigning through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events and applies the column's constraints. Any setter here can
                ' therefore throw, for example when a value breaks a unique key or is longer than
                ' the column's MaxLength.
                Me(Me.tableAcCusReceiptPDCPay.AcCusReceiptPDCPayIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this table is the child in a relation with an enforced ForeignKeyConstraint, writing
        ''' a value that has no matching parent row throws InvalidConstraintException at this
        ''' setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusReceiptPDCMID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcCusReceiptPDCMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcCusReceiptPDCMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to this Integer property stores 0, not DBNull, because Nothing for a
        ''' value type is its default. Clearing the column needs a DBNull write through the row
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' ItemDisplaySeq is Decimal while ItemNo is Integer. The display order can
                ' therefore take fractional values such as 1.5, and it need not follow ItemNo.
                Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                ' Decimal keeps the scale of the value written, so 2 and 2.0 compare equal but are
                ' stored and printed differently.
                Me(Me.tableAcCusReceiptPDCPay.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This setter writes only the ID column. AcBillPaymentMethodDesc is a separate column that
        ''' is not updated here, so the ID and its description can disagree until both are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentMethodID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentMethodIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentMethodIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Select, RowFilter and unique checks compare strings according to the table's
        ''' CaseSensitive setting, which is False by default. Two reference numbers that differ only
        ''' in case then count as equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemReferenceNumber() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemReferenceNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.ItemReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                ' Only the wrapped getters turn a DBNull value into a StrongTypingException that
                ' names the column. The getter never returns Nothing, so a caller that must cope
                ' with a missing remark has to test the column for DBNull first.
                Try 
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed in as the inner exception, so
                    ' the underlying cast message stays available to a handler or a log.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.ItemRemark1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only InvalidCastException is caught. Errors from the row itself, such as
        ''' DeletedRowInaccessibleException, pass through unchanged rather than as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.ItemRemark2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property does no range check, so a rate of 0 or below is stored as written. Any rule
        ''' that a rate be positive has to come from callers or from column constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.ItemCurrencyRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting the bank charge leaves ItemPaymentAmount untouched. The two amounts are separate
        ''' columns, each paired with its own account column, AccountNoBankCharge and
        ''' AccountNoPayment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemBankCharge() As Decimal
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemBankChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.ItemBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemPaymentAmount() As Decimal
            Get
                ' Amounts, charges and rates are held as Decimal, so money keeps exact base-10
                ' values. For example, 0.10 + 0.20 gives 0.30, where Double would give
                ' 0.30000000000000004. Converting to Double before summing would lose this.
                Return CType(Me(Me.tableAcCusReceiptPDCPay.ItemPaymentAmountColumn),Decimal)
            End Get
            Set
                ' Assigning Nothing here stores 0 rather than DBNull, for the same reason as with
                ' ItemNo, so a cleared amount and a zero amount look alike afterwards.
                Me(Me.tableAcCusReceiptPDCPay.ItemPaymentAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is wrapped like the remarks, so an unset author throws
        ''' StrongTypingException. Test IsNull(tableAcCusReceiptPDCPay.CreateByColumn) first when
        ''' rows may be new.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' The audit columns are wrapped, so they may hold DBNull. Reading one in that
                    ' state throws StrongTypingException instead of returning a default date.
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a Date stores DateTime.MinValue rather than DBNull. A later
                ' IsNull check on this column then returns False, and the getter returns that
                ' value without throwing.
                Me(Me.tableAcCusReceiptPDCPay.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditBy and EditDate are separate columns, and setting one does not stamp the other. Each
        ''' edit has to set both to keep them in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is read as Integer without a DBNull guard. A row whose Stamp was never
                ' given a value throws InvalidCastException here.
                Return CType(Me(Me.tableAcCusReceiptPDCPay.StampColumn),Integer)
            End Get
            Set
                ' Stamp holds an Integer, whose largest value is 2147483647. Adding 1 to that in
                ' Visual Basic with overflow checks on, which is the default, throws
                ' OverflowException before this setter is reached.
                Me(Me.tableAcCusReceiptPDCPay.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Company and location IDs are unguarded String columns, so they must be set on every row
        ''' before the first read. AcCompanyName and AcLocationDesc are separate columns that these
        ''' setters do not fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPayment() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AccountNoPaymentColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AccountNoPaymentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The description of this account lives in AccountDescBankCharge, a separate column, so
        ''' changing the account number here leaves that description as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoBankCharge() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AccountNoBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AccountNoBankChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Department and job IDs are written independently of AcAccountDepartmentDesc and
        ''' AcAccountJobDesc. Each pair has to be updated together by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This description is read with a plain cast like the IDs. A row whose description was
        ''' never filled throws InvalidCastException here even when its ID is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentMethodDesc() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentMethodDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentMethodDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Payment type and payment method are two different ID columns on the same row, and this
        ''' property touches only the type column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTypeID() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTypeDesc() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcBillPaymentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPayment() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AccountDescPaymentColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AccountDescPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescBankCharge() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AccountDescBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AccountDescBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcCusReceiptPDCPay.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusReceiptPDCPay.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPaymentVoid() As String
            Get
                ' IsPaymentVoid is a String, not a Boolean, so any test on it compares text. It
                ' has no DBNull guard, so it must be set before it is read.
                Return CType(Me(Me.tableAcCusReceiptPDCPay.IsPaymentVoidColumn),String)
            End Get
            Set
                ' Any String is accepted here with no check against a fixed set of values, so a
                ' caller that writes a marker has to use the same text that the readers of this
                ' column compare against.
                Me(Me.tableAcCusReceiptPDCPay.IsPaymentVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Try 
                    ' Outside the audit fields, PaymentDate is the only wrapped date in this row.
                    ' It may hold DBNull, and reading it then throws StrongTypingException.
                    Return CType(Me(Me.tableAcCusReceiptPDCPay.PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentDate' in table 'AcCusReceiptPDCPay' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with the audit dates, writing Nothing stores DateTime.MinValue, which then
                ' reads back without an exception. Only DBNull makes the getter above throw
                ' StrongTypingException.
                Me(Me.tableAcCusReceiptPDCPay.PaymentDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

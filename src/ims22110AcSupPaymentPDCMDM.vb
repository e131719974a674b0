' Gives typed access to the cells of two tables in a DataSet: detail rows of AcSupPaymentPDCD and
' rows of AcSupPaymentPDCFile. Each property reads or writes one cell through the DataRow indexer,
' using a column object taken from the row's cached typed table, so change tracking, column events
' and type checks stay with the DataRow machinery. For columns that may hold DBNull, the getter
' wraps the failed cast in a StrongTypingException, and IsXNull/SetXNull pairs test for DBNull or
' store it. Read such a column only after its IsXNull returns False. Option Strict Off lets the
' Object-to-typed casts compile as run-time conversions.
Option Strict Off
Option Explicit On

Partial Public Class ims22110AcSupPaymentPDCMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentPDCDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Exposes ItemCurrencyBalanceAmount as Decimal. Unlike the guarded columns further down,
        ''' the getter has no Try block, so a DBNull cell surfaces as a plain InvalidCastException
        ''' from the Object-to-Decimal conversion, not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyBalanceAmount() As Decimal
            Get
                ' The column is found through the column object held on the typed table rather
                ' than by name, so no string lookup happens on each access. The boxed cell value
                ' is converted to Decimal at run time.
                Return CType(Me(Me.tableAcSupPaymentPDCD.ItemCurrencyBalanceAmountColumn),Decimal)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. A row already in the table in the Unchanged state moves to
                ' Modified, so a later update includes it.
                Me(Me.tableAcSupPaymentPDCD.ItemCurrencyBalanceAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemExchangeGainAmount uses the same unguarded pattern, so the cell must hold a value
        ''' before it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemExchangeGainAmount() As Decimal
            Get
                ' Example: a cell holding 150.25D returns 150.25, while a DBNull cell makes this
                ' conversion throw InvalidCastException.
                Return CType(Me(Me.tableAcSupPaymentPDCD.ItemExchangeGainAmountColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed and handed to the indexer. If the column's DataType cannot
                ' hold it, the DataRow throws ArgumentException and the cell keeps its old value.
                Me(Me.tableAcSupPaymentPDCD.ItemExchangeGainAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemExchangeLossAmount is stored in its own cell. These accessors only move the stored
        ''' value and do not derive it from the gain cell or the combined gain/loss cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemExchangeLossAmount() As Decimal
            Get
                ' With no IsNull guard, a DBNull placed in this cell through the untyped indexer
                ' makes this line throw InvalidCastException.
                Return CType(Me(Me.tableAcSupPaymentPDCD.ItemExchangeLossAmountColumn),Decimal)
            End Get
            Set
                ' Inside a BeginEdit/EndEdit block the value goes into the proposed version of the
                ' row. Reads before EndEdit return it, and CancelEdit discards it.
                Me(Me.tableAcSupPaymentPDCD.ItemExchangeLossAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemExchangeGainLossAmount is read without a DBNull check, like the three amount
        ''' properties above it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemExchangeGainLossAmount() As Decimal
            Get
                ' The conversion runs on every read and nothing is cached on the row object, so a
                ' value written through the untyped indexer is seen at once.
                Return CType(Me(Me.tableAcSupPaymentPDCD.ItemExchangeGainLossAmountColumn),Decimal)
            End Get
            Set
                ' A Decimal can never be Nothing, so this setter by itself always stores a number
                ' and cannot clear the cell to DBNull.
                Me(Me.tableAcSupPaymentPDCD.ItemExchangeGainLossAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PDCCurrencyAmount is a guarded column. Call IsPDCCurrencyAmountNull first, because the
        ''' getter throws when the cell is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDCCurrencyAmount() As Decimal
            Get
                ' The Try is needed because converting DBNull to Decimal throws
                ' InvalidCastException. Catching it lets the error name the column and table.
                Try 
                    Return CType(Me(Me.tableAcSupPaymentPDCD.PDCCurrencyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException becomes the inner exception, so the trace of
                    ' the failed conversion stays available when debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDCCurrencyAmount' in table 'AcSupPaymentPDCD' is DBNull.", e
                            )
                End Try
            End Get
            Set
                ' Assigning here always stores a value, even 0D. Example: after PDCCurrencyAmount
                ' = 0D, IsPDCCurrencyAmountNull returns False and the getter returns 0, which
                ' differs from a cell cleared with SetPDCCurrencyAmountNull.
                Me(Me.tableAcSupPaymentPDCD.PDCCurrencyAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MatchDocumentCurrencyRate uses the same guarded pattern and pairs with
        ''' IsMatchDocumentCurrencyRateNull and SetMatchDocumentCurrencyRateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentCurrencyRate() As Decimal
            Get
                Try 
                    ' An empty rate and a rate of 0 are different states here: a 0 cell converts
                    ' and returns 0, and only a DBNull cell reaches the Catch.
                    Return CType(Me(Me.tableAcSupPaymentPDCD.MatchDocumentCurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two string literals joined with &, and the
                    ' joined text names the column, the table and DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentCurrencyRate' in table 'AcSupPaymentPDCD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' The rate is stored exactly as given. This setter applies no rounding, sign check
                ' or range check.
                Me(Me.tableAcSupPaymentPDCD.MatchDocumentCurrencyRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcTariffID is a String column that may hold DBNull. Reading an empty cell throws
        ''' StrongTypingException instead of returning Nothing, so test IsAcTariffIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    ' Visual Basic's run-time conversion of DBNull to String throws
                    ' InvalidCastException, and the Catch below relies on that.
                    Return CType(Me(Me.tableAcSupPaymentPDCD.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcSupPaymentPDCD' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength set, the DataRow enforces it on assignment and
                ' throws ArgumentException for a longer string.
                Me(Me.tableAcSupPaymentPDCD.AcTariffIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxType follows the guarded String pattern, and IsTaxTypeNull tells whether a value is
        ''' present before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    ' A non-null cell converts directly to the String returned here.
                    Return CType(Me(Me.tableAcSupPaymentPDCD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcSupPaymentPDCD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting TaxType changes only this cell. No other tax-related column in the row
                ' is updated by it.
                Me(Me.tableAcSupPaymentPDCD.TaxTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MatchDocumentAcLocationID is another guarded String accessor, for a column that may hold
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentAcLocationID() As String
            Get
                Try 
                    ' The value comes from the current version of the row, or from the proposed
                    ' version while an edit is open.
                    Return CType(Me(Me.tableAcSupPaymentPDCD.MatchDocumentAcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message text is split over two literals, and the joined string ends with
                    ' DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentAcLocationID' in table 'AcSupPaymentPDCD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' The assigned String replaces whatever the cell held, including a DBNull set
                ' earlier through SetMatchDocumentAcLocationIDNull.
                Me(Me.tableAcSupPaymentPDCD.MatchDocumentAcLocationIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Overdue is the only Integer accessor in this class. Its guard means a DBNull cell throws
        ''' StrongTypingException instead of reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Overdue() As Integer
            Get
                Try 
                    ' Example: a cell holding the boxed Integer 30 returns 30, and a DBNull cell
                    ' goes to the Catch.
                    Return CType(Me(Me.tableAcSupPaymentPDCD.OverdueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Overdue' in table 'AcSupPaymentPDCD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real value, so IsOverdueNull returns False afterwards. Use
                ' SetOverdueNull to mark the cell empty.
                Me(Me.tableAcSupPaymentPDCD.OverdueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is…Null/Set…Null pairs from here on test for DBNull or store it without going
        ''' through a typed getter. They work even on cells a typed getter would reject.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemRemark1Null() As Boolean
            ' DataRow.IsNull checks the row's default version, which is the proposed value during
            ' an open edit and the current value otherwise.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.ItemRemark1Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ItemRemark1. If that column disallows nulls, the DataRow throws
        ''' NoNullAllowedException and the cell is left unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemRemark1Null()
            ' Convert.DBNull is the same object as DBNull.Value, so IsItemRemark1Null returns True
            ' straight after this call.
            Me(Me.tableAcSupPaymentPDCD.ItemRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Makes the same DBNull test as for ItemRemark1, against the ItemRemark2 column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.ItemRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemRemark2Null()
            ' Clearing the cell counts as a change, so an Unchanged row becomes Modified.
            Me(Me.tableAcSupPaymentPDCD.ItemRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemRemark3Null() As Boolean
            ' Returns True only for DBNull. A stored string of any content counts as present.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.ItemRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemRemark3Null()
            ' Like the other Set…Null methods, this raises the table's column-change events for
            ' ItemRemark3.
            Me(Me.tableAcSupPaymentPDCD.ItemRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' Returns True for a new row whose CreateBy column still holds its default, because a
            ' DataColumn's DefaultValue is DBNull unless it is configured otherwise.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Puts CreateBy back to DBNull, and the row's state changes as with any other
            ' assignment.
            Me(Me.tableAcSupPaymentPDCD.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Only DBNull counts as null here. A stored date such as DateTime.MinValue is reported
            ' as present.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate and leaves the other audit cells as they are.
            Me(Me.tableAcSupPaymentPDCD.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Tests EditBy for DBNull in the row's default version.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Clears EditBy. The column's AllowDBNull setting decides whether this is accepted.
            Me(Me.tableAcSupPaymentPDCD.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Tests EditDate independently of EditBy, so the two audit cells can differ in
            ' nullness.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate without touching EditBy, so a caller clearing both must call both
            ' methods.
            Me(Me.tableAcSupPaymentPDCD.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemDiscountTypeNull() As Boolean
            ' Tests ItemDiscountType for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.ItemDiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemDiscountTypeNull()
            ' Clears ItemDiscountType. A NoNullAllowedException here means the column is declared
            ' non-nullable.
            Me(Me.tableAcSupPaymentPDCD.ItemDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemTaxInputNull() As Boolean
            ' Tests ItemTaxInput for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.ItemTaxInputColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemTaxInputNull()
            ' Stores DBNull in ItemTaxInput.
            Me(Me.tableAcSupPaymentPDCD.ItemTaxInputColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcTaxIDNull() As Boolean
            ' Tests AcTaxID for DBNull, independently of the TaxType cell.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AcTaxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcTaxIDNull()
            ' Clears AcTaxID and leaves TaxType and the other tax columns as they are.
            Me(Me.tableAcSupPaymentPDCD.AcTaxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescGSTNull() As Boolean
            ' Tests AccountDescGST for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AccountDescGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescGSTNull()
            ' Clears AccountDescGST.
            Me(Me.tableAcSupPaymentPDCD.AccountDescGSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            ' Tests AcLocationDesc for DBNull. This cell is separate from
            ' MatchDocumentAcLocationID.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            ' Clears AcLocationDesc.
            Me(Me.tableAcSupPaymentPDCD.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            ' Tests AcCompanyName for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AcCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            ' Clears AcCompanyName.
            Me(Me.tableAcSupPaymentPDCD.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcTaxIDSelfRecipientNull() As Boolean
            ' Tests AcTaxIDSelfRecipient for DBNull, separately from AcTaxID.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AcTaxIDSelfRecipientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcTaxIDSelfRecipientNull()
            ' Clears AcTaxIDSelfRecipient and leaves AcTaxID untouched.
            Me(Me.tableAcSupPaymentPDCD.AcTaxIDSelfRecipientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNoSelfRecipientGSTNull() As Boolean
            ' Tests AccountNoSelfRecipientGST for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AccountNoSelfRecipientGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNoSelfRecipientGSTNull()
            ' Clears AccountNoSelfRecipientGST.
            Me(Me.tableAcSupPaymentPDCD.AccountNoSelfRecipientGSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescSelfRecipientGSTNull() As Boolean
            ' Tests AccountDescSelfRecipientGST for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AccountDescSelfRecipientGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescSelfRecipientGSTNull()
            ' Clears AccountDescSelfRecipientGST.
            Me(Me.tableAcSupPaymentPDCD.AccountDescSelfRecipientGSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPDCAmountNull() As Boolean
            ' Tests PDCAmount for DBNull. It is a different column from PDCCurrencyAmount, and
            ' each has its own null state.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.PDCAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPDCAmountNull()
            ' Clears PDCAmount only. PDCCurrencyAmount keeps its value.
            Me(Me.tableAcSupPaymentPDCD.PDCAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTBusinessNameNull() As Boolean
            ' Tests GSTBusinessName for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTBusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTBusinessNameNull()
            ' Clears GSTBusinessName.
            Me(Me.tableAcSupPaymentPDCD.GSTBusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTBusinessRegistrationNoNull() As Boolean
            ' Tests GSTBusinessRegistrationNo for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTBusinessRegistrationNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTBusinessRegistrationNoNull()
            ' Clears GSTBusinessRegistrationNo.
            Me(Me.tableAcSupPaymentPDCD.GSTBusinessRegistrationNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTBussinessGSTRegistrationNoNull() As Boolean
            ' The spelling GSTBussiness matches the column accessor on the table, so keep the
            ' method and column names in step if either is renamed.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTBussinessGSTRegistrationNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTBussinessGSTRegistrationNoNull()
            ' Clears GSTBussinessGSTRegistrationNo.
            Me(Me.tableAcSupPaymentPDCD.GSTBussinessGSTRegistrationNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTImportDeclarationNoNull() As Boolean
            ' Tests GSTImportDeclarationNo for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTImportDeclarationNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTImportDeclarationNoNull()
            ' Clears GSTImportDeclarationNo.
            Me(Me.tableAcSupPaymentPDCD.GSTImportDeclarationNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTCountryNull() As Boolean
            ' Tests GSTCountry for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTCountryNull()
            ' Clears GSTCountry.
            Me(Me.tableAcSupPaymentPDCD.GSTCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTBillNumberNull() As Boolean
            ' Tests GSTBillNumber for DBNull.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTBillNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTBillNumberNull()
            ' Clears GSTBillNumber.
            Me(Me.tableAcSupPaymentPDCD.GSTBillNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTBillDateNull() As Boolean
            ' Tests GSTBillDate for DBNull. A stored date of any value reads as present.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.GSTBillDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTBillDateNull()
            ' Clears GSTBillDate.
            Me(Me.tableAcSupPaymentPDCD.GSTBillDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPDCCurrencyAmountNull() As Boolean
            ' Guard for the PDCCurrencyAmount getter: False means the getter returns a Decimal
            ' without throwing.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.PDCCurrencyAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPDCCurrencyAmountNull()
            ' After this call IsPDCCurrencyAmountNull returns True and reading PDCCurrencyAmount
            ' throws StrongTypingException until a value is assigned again.
            Me(Me.tableAcSupPaymentPDCD.PDCCurrencyAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchDocumentCurrencyRateNull() As Boolean
            ' Guard for the MatchDocumentCurrencyRate getter.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.MatchDocumentCurrencyRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchDocumentCurrencyRateNull()
            ' Empties the rate. A later read of MatchDocumentCurrencyRate throws until a value is
            ' assigned again.
            Me(Me.tableAcSupPaymentPDCD.MatchDocumentCurrencyRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcTariffIDNull() As Boolean
            ' Guard for the AcTariffID getter.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.AcTariffIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcTariffIDNull()
            ' Empties AcTariffID, which makes the AcTariffID getter throw on the next read.
            Me(Me.tableAcSupPaymentPDCD.AcTariffIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxTypeNull() As Boolean
            ' Guard for the TaxType getter.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.TaxTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxTypeNull()
            ' Empties TaxType.
            Me(Me.tableAcSupPaymentPDCD.TaxTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchDocumentAcLocationIDNull() As Boolean
            ' Guard for the MatchDocumentAcLocationID getter.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.MatchDocumentAcLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchDocumentAcLocationIDNull()
            ' Empties MatchDocumentAcLocationID.
            Me(Me.tableAcSupPaymentPDCD.MatchDocumentAcLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOverdueNull() As Boolean
            ' Guard for the Overdue getter. True means reading Overdue would throw instead of
            ' returning a number.
            Return Me.IsNull(Me.tableAcSupPaymentPDCD.OverdueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOverdueNull()
            ' Empties Overdue. Example: after this call IsOverdueNull returns True, and assigning
            ' Overdue = 5 makes it return False again.
            Me(Me.tableAcSupPaymentPDCD.OverdueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupPaymentPDCFileRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The Friend constructor is called by the table when it builds a row from a
        ''' DataRowBuilder, for example through NewRow, not by outside callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, which makes Me.Table usable on the
            ' next line.
            MyBase.New(rb)
            ' Caches the table as its typed class so the accessors reach column objects without a
            ' cast on each call. The CType throws InvalidCastException if the row belongs to a
            ' table of another type.
            Me.tableAcSupPaymentPDCFile = CType(Me.Table,AcSupPaymentPDCFileDataTable)
        End Sub
        
        ''' <summary>
        ''' The AcSupPaymentPDCFileID getter has no DBNull guard, so an empty cell raises
        ''' InvalidCastException from the String conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPaymentPDCFileID() As String
            Get
                ' The conversion runs on each read and returns the cell's current value as a
                ' String.
                Return CType(Me(Me.tableAcSupPaymentPDCFile.AcSupPaymentPDCFileIDColumn),String)
            End Get
            Set
                ' Assigning through the indexer raises the column-change events and updates the
                ' row state, like the detail-row setters.
                Me(Me.tableAcSupPaymentPDCFile.AcSupPaymentPDCFileIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

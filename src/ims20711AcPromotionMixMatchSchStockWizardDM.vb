' Typed row classes for a DataSet that holds promotion mix-match schedule tables, so callers read
' and write columns through named, typed properties instead of indexing a DataRow by column. Each
' row class keeps a reference to its own typed table, set once in its constructor, and every
' property and helper goes through that reference to reach the matching DataColumn. Getters cast
' the stored object to the property's type, and setters write through the DataRow indexer. Columns
' that may hold DBNull come with IsXxxNull and SetXxxNull helpers, and callers should test
' IsXxxNull before reading them. Option Strict Off lets these CType casts and indexer assignments
' convert at run time.
Option Strict Off
Option Explicit On

Partial Public Class ims20711AcPromotionMixMatchSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMixMatchPlanSchPromoDayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears EditDate on a day row by storing DBNull through that row's cached typed table.
        ''' Afterwards DataRow.IsNull reports the column as null, and a typed Date read of it can no
        ''' longer succeed. The DebuggerNonUserCode attribute here and on the members below makes
        ''' the debugger step over these members when only user code is shown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Convert.DBNull is the DBNull.Value singleton, which is the value DataRow.IsNull
            ' looks for.
            Me(Me.tableAcPromotionMixMatchPlanSchPromoDay.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionMixMatchPlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, cached once by the constructor. Every property can then
        ''' reach its DataColumn objects directly instead of looking columns up by name.
        ''' </summary>
        Private tableAcPromotionMixMatchPlanSchPromoM As AcPromotionMixMatchPlanSchPromoMDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so rows are created only inside
        ''' this assembly through the table's new-row machinery, and callers cannot use New
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row's table is not an
            ' AcPromotionMixMatchPlanSchPromoMDataTable, so a row of this class cannot belong to a
            ' plain DataTable.
            Me.tableAcPromotionMixMatchPlanSchPromoM = CType(Me.Table,AcPromotionMixMatchPlanSchPromoMDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull guard. A DBNull in this column reaches CType and surfaces as a
        ''' plain InvalidCastException rather than a StrongTypingException, so the typed API relies
        ''' on the column holding a value whenever it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.AcPromotionMixMatchPlanSchPromoMIDColumn),String)
            End Get
            Set
                ' The assignment goes through the DataRow indexer, which raises the table's
                ' column-changing events and marks an Unchanged row as Modified. Inside BeginEdit
                ' the change stays in the proposed version until EndEdit.
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.AcPromotionMixMatchPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same unguarded pattern as the ID. An empty string counts as a value, not a
        ''' null, and passes through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.AcPromotionMixMatchPlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.AcPromotionMixMatchPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Batch rows carry a key under this same name, so an M row and its batch rows can be
        ''' matched by equal values. Nothing in this class checks that a matching row exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.AcPromotionMixMatchPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.AcPromotionMixMatchPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start and end dates are stored independently, and neither setter compares them. An end
        ''' earlier than the start is accepted here, so any ordering rule must be applied by the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                ' CType to Date returns a boxed DateTime as is. A DBNull stored here throws
                ' InvalidCastException from the cast.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same unguarded Date pattern as SchPromoStartDate and shares its lack of a
        ''' range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type is String, not Boolean. Whatever text is stored comes back unchanged, and the
        ''' row does not restrict which values are allowed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is an optional column. The getter catches only the InvalidCastException that CType
        ''' raises on DBNull and rethrows it as StrongTypingException, keeping the cast error as
        ''' InnerException. Example: after SetCreateByNull, IsCreateByNull returns True and reading
        ''' CreateBy throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' Reading a deleted row makes the indexer throw DeletedRowInaccessibleException.
                ' That exception is not caught here and passes through unwrapped.
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, so a log entry shows which
                    ' field was read while null.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionMixMatchPlanSchPromoM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wraps DBNull the same way as CreateBy. Code that shows an optional date should test
        ''' IsCreateDateNull first rather than catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionMixMatchPlanSchPromoM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text column read with the StrongTypingException wrap. Pair reads with
        ''' IsEditByNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionMixMatchPlanSchPromoM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Date column. Setting it stores the Date as given; SetEditDateNull clears it
        ''' back to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionMixMatchPlanSchPromoM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer getter with no DBNull guard. CType to Integer converts whatever numeric value
        ''' the column holds: a stored 7 reads as 7, while a value outside the Int32 range raises
        ''' OverflowException instead of wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text flag read without a DBNull guard, while SchConfirmDate and SchConfirmBy below may
        ''' be DBNull. Setting this flag neither fills nor clears those two, so the three agree only
        ''' if callers update them together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional date column. Test IsSchConfirmDateNull before reading, because a DBNull value
        ''' throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'AcPromotionMixMatchPlanSchPromoM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text column with the same wrap. It changes only when written directly, never as
        ''' a side effect of SchIsConfirmed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'AcPromotionMixMatchPlanSchPromoM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text flag with no DBNull guard, the cancel counterpart of SchIsConfirmed. It is likewise
        ''' independent of SchCancelDate and SchCancelBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchIsCanceledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional date column. Reading it while it is DBNull throws StrongTypingException, so
        ''' check IsSchCancelDateNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'AcPromotionMixMatchPlanSchPromoM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text column wrapped like the other nullable getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'AcPromotionMixMatchPlanSchPromoM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull with a DataColumn checks that column in the row's default version for
        ''' DBNull. Run this check before the CreateBy getter, which throws when the column is
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull so that IsCreateByNull becomes True. If the column does not allow DBNull,
        ''' the DataRow rejects the write with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when reading CreateDate would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears CreateDate to DBNull through the indexer. The write raises the same change events
        ''' and row-state update as a normal set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the EditBy getter, checked against the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Resets EditBy to DBNull. A later IsEditByNull call returns True until a value is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for EditDate. A False result means the cast in the getter will find a stored value
        ''' rather than DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EditDate on an M row, the same as the day row helper does on its own
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for SchConfirmDate. Check it before showing or comparing the confirm date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the confirm date. SchIsConfirmed and SchConfirmBy keep their current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmDateNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether SchConfirmBy is DBNull in the default row version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmByColumn)
        End Function
        
        ''' <summary>
        ''' Clears SchConfirmBy without touching the confirmation flag or date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for SchCancelDate, used like the confirm-date check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the cancel date. SchIsCanceled is left as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelDateNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether SchCancelBy is DBNull, which tells a caller the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelByColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SchCancelBy. Each clear helper touches exactly one column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelByNull()
            Me(Me.tableAcPromotionMixMatchPlanSchPromoM.SchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionMixMatchPlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Works like the M row constructor: it is Friend, it is fed a DataRowBuilder, and it
        ''' caches the typed batch table for the properties below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if this row's table is not an
            ' AcPromotionMixMatchPlanSchPromoMBatchDataTable.
            Me.tableAcPromotionMixMatchPlanSchPromoMBatch = CType(Me.Table,AcPromotionMixMatchPlanSchPromoMBatchDataTable)
        End Sub
        
        ''' <summary>
        ''' Batch key read without a DBNull guard, so a DBNull value surfaces as
        ''' InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String, so leading zeros or mixed letters and digits survive unchanged. It
        ''' is read without a DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description text read without a DBNull guard. An empty string is returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plan key with the same name as the one on the M row. Equal values let a batch and an M
        ''' row be grouped under the same plan.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Carries the M row's key, which is how a batch row is matched to an
        ''' AcPromotionMixMatchPlanSchPromoMRow by value. No relation check happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.AcPromotionMixMatchPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no range check in the row, so zero or negative quantities are stored as
        ''' given. Example: setting 3 stores 3, and reading returns 3 through CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixMatchQty() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchQtyColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text read as stored. This class does not compare it with MixMatchDiscountMethod or
        ''' validate it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixMatchDiscountType() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchDiscountTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the number exact in base ten, so 12.5 set here reads back as exactly 12.5.
        ''' How the value is applied is not decided in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixMatchDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchDiscountValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text read without a DBNull guard and without checks on allowed values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixMatchDiscountMethod() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchDiscountMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.MixMatchDiscountMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional audit column with the StrongTypingException wrap. Before reading, a caller can
        ''' test Me.IsNull on the batch table's CreateByColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionMixMatchPlanSchPromoMBatch'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional date. A DBNull value turns the cast failure into StrongTypingException, with
        ''' the original error kept inside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionMixMatchPlanSchPromoMBat"& _ 
                            "ch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text column. Reading DBNull throws StrongTypingException rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionMixMatchPlanSchPromoMBatch' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional date wrapped the same way. Writing a Date replaces any DBNull in the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionMixMatchPlanSchPromoMBatch"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no DBNull guard. As with the M row's Stamp, a stored value beyond the Int32
        ''' range raises OverflowException in CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text flag read without a DBNull guard. This row changes it only when it is written
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanSchPromoMBatch.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

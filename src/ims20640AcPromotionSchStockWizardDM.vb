' Gives typed access, column by column, to two kinds of DataRow in this DataSet: promotion batch
' rows and promotion stock rows. Each property reads or writes one column through the DataRow
' indexer, using the column object held by the row's owning table, so values live in the row and
' count as ordinary row edits. Getters cast the stored Object to the property's type. Columns that
' may hold DBNull turn a failed cast into a StrongTypingException, and matching IsXNull/SetXNull
' pairs let callers test for DBNull or store it, so a caller should check IsXNull before reading
' such a column.
Option Strict Off
Option Explicit On

Partial Public Class ims20640AcPromotionSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionPlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads Stamp with no DBNull guard, so the row expects this column to be filled. If it
        ''' does hold DBNull, the caller gets the conversion's own InvalidCastException rather than
        ''' a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' The lookup is by DataColumn object taken from the cached table, not by column
                ' name, so no name search happens on each access.
                Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.StampColumn),Integer)
            End Get
            Set
                ' Writing through the indexer converts the value to the column's data type and
                ' marks an Unchanged row as Modified. It throws if the row has been deleted.
                Me(Me.tableAcPromotionPlanSchPromoMBatch.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The confirmed flag is kept as a String, not a Boolean, and is read without a DBNull
        ''' guard. The row does not check which text marks a batch as confirmed, so any string set
        ''' here is stored as given, subject only to the column's own constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable date. If the column holds DBNull, the Date cast fails and the getter rethrows
        ''' it as a StrongTypingException that names the column and table and keeps the original
        ''' exception as its inner exception. Call IsBatchConfirmDateNull first to avoid that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                ' Only InvalidCastException is caught. Any other failure from the lookup, such as
                ' reading a deleted row, passes through unchanged.
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message is split into two string pieces only to shorten the line; the &
                    ' joins them into one continuous message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'AcPromotionPlanSchPromoMBatch' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' To clear this value, call SetBatchConfirmDateNull. A Date cannot hold Nothing:
                ' assigning Nothing here stores the default Date (1 January of year 1) rather than
                ' DBNull.
                Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text naming who confirmed the batch. DBNull does not turn into Nothing on read:
        ''' the String cast fails and the getter throws, so check IsBatchConfirmByNull before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'AcPromotionPlanSchPromoMBatch' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like BatchIsConfirmed, the cancel flag is a String read without a DBNull guard. A DBNull
        ''' value therefore surfaces as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable cancel date, guarded like BatchConfirmDate. Call SetBatchCancelDateNull, not
        ''' Nothing, to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'AcPromotionPlanSchPromoMBatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text naming who cancelled the batch. Reading it while it holds DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'AcPromotionPlanSchPromoMBatch' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String flag for the quantity limit. The row does not interpret its text, and
        ''' nothing here ties it to LimitedQty or the two LimitedQtyFor flags; callers must keep
        ''' them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableLimitedQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableLimitedQty' in table 'AcPromotionPlanSchPromoMBatch' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String flag, read with the same DBNull guard as the other limit fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForMemberOnly() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForMemberOnly' in table 'AcPromotionPlanSchPromoMBatc"& _ 
                            "h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String flag. A DBNull value raises StrongTypingException on read, so pair each
        ''' read with IsLimitedQtyForPromotionPeriodOnlyNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForPromotionPeriodOnly() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForPromotionPeriodOnly' in table 'AcPromotionPlanSchPr"& _ 
                            "omoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after LimitedQty = 50 the getter returns 50. After SetLimitedQtyNull,
        ''' IsLimitedQtyNull returns True and reading LimitedQty throws StrongTypingException
        ''' instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQty' in table 'AcPromotionPlanSchPromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer cannot carry DBNull, so this setter can only store a number.
                ' SetLimitedQtyNull is the only way to mark the quantity as absent.
                Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when CreateBy holds DBNull in the row's default version. Checking it never
        ''' throws for a null value, unlike a typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Writing it goes through the same indexer as a normal
        ''' assignment, so it counts as a change and is rejected if the column disallows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests CreateDate for DBNull without casting, so it is the check to make before any typed
        ''' read of that date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CreateDate; a later IsCreateDateNull call returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when EditBy holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Clears EditBy to DBNull through the indexer, so the row state changes as for any edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when EditDate holds DBNull. A Date value can never report null here, because only
        ''' DBNull counts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears EditDate. Assigning Nothing to a Date elsewhere would store the default date
        ''' instead, so use this call to mark it empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BatchConfirmDate. When it returns False, the getter's Date cast succeeds for a
        ''' stored date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn)
        End Function
        
        ''' <summary>
        ''' Makes BatchConfirmDate DBNull, after which its getter throws until a date is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmDateNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BatchConfirmBy; check it before reading to avoid StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in BatchConfirmBy. A confirmer value and DBNull are different states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmByNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BatchCancelDate, the same pattern as the confirm date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears BatchCancelDate to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelDateNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BatchCancelBy before a typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelByColumn)
        End Function
        
        ''' <summary>
        ''' Clears BatchCancelBy to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelByNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.BatchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the IsEnableLimitedQty column for DBNull. It says nothing about what the flag's
        ''' text means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableLimitedQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in IsEnableLimitedQty, so its getter throws until a new string is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableLimitedQtyNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for LimitedQtyForMemberOnly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitedQtyForMemberOnlyNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn)
        End Function
        
        ''' <summary>
        ''' Clears LimitedQtyForMemberOnly to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitedQtyForMemberOnlyNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for LimitedQtyForPromotionPeriodOnly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitedQtyForPromotionPeriodOnlyNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn)
        End Function
        
        ''' <summary>
        ''' Clears LimitedQtyForPromotionPeriodOnly to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitedQtyForPromotionPeriodOnlyNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for LimitedQty. Use it to tell an absent quantity apart from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitedQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyColumn)
        End Function
        
        ''' <summary>
        ''' The only way to mark LimitedQty as absent, because its Integer setter cannot take
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitedQtyNull()
            Me(Me.tableAcPromotionPlanSchPromoMBatch.LimitedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionPlanSchStockRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these rows, by passing in a
        ''' DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first: it attaches the row to its table, and the next
            ' line reads Me.Table.
            MyBase.New(rb)
            ' Caches the owning table cast to its typed class, so every accessor below reaches its
            ' column objects without casting again. The cast throws InvalidCastException if the
            ' row belongs to a table of another type.
            Me.tableAcPromotionPlanSchStock = CType(Me.Table,AcPromotionPlanSchStockDataTable)
        End Sub
        
        ''' <summary>
        ''' Row key text, read without a DBNull guard, so the row expects it to be filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchStockID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.AcPromotionPlanSchStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.AcPromotionPlanSchStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.AcPromotionPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.AcPromotionPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a batch ID as a plain String. The row neither looks up nor checks a matching batch
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.AcPromotionPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.AcPromotionPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read without a DBNull guard; a DBNull value throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String, so leading zeros or other formatting in a barcode are kept exactly
        ''' as set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.StockBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.StockBarcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal price with no DBNull guard. Decimal avoids the binary rounding a Double would
        ''' add to currency amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.POSPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.POSPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The discount type is free text here. The row does not limit it to any set of values or
        ''' act on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountType() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal value read without a DBNull guard. Whether it is a rate or an amount depends on
        ''' how callers use DiscountType; the row does not decide.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rounding method kept as text. The row applies no rounding itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRoundingMethod() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountRoundingMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountRoundingMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given. Nothing here computes it from DiscountValue or POSPrice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given. The row computes nothing from POSPrice, DiscountType, DiscountValue or
        ''' DiscountAmount, so keeping these values consistent is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPromoPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.POSPromoPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.POSPromoPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable audit text. If it holds DBNull, the getter throws StrongTypingException instead
        ''' of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchStock.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionPlanSchStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable audit date with the same guard. Assigning Nothing stores the default Date, not
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchStock.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionPlanSchStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable audit text, guarded like CreateBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchStock.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionPlanSchStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable audit date, guarded like CreateDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPlanSchStock.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionPlanSchStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer Stamp with no DBNull guard. A DBNull value surfaces as the conversion's
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Member discount type, kept apart from DiscountType and read without a DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountTypeForMember() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountTypeForMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountTypeForMemberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Member discount value as Decimal. The row does not derive it from the non-member
        ''' DiscountValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueForMember() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountValueForMemberColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountValueForMemberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Member discount amount, stored as given with no calculation here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmountForMember() As Decimal
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountAmountForMemberColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountAmountForMemberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Member rounding method as text. The row does not use it to round any of the amounts
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRoundingMethodForMember() As String
            Get
                Return CType(Me(Me.tableAcPromotionPlanSchStock.DiscountRoundingMethodForMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPlanSchStock.DiscountRoundingMethodForMemberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

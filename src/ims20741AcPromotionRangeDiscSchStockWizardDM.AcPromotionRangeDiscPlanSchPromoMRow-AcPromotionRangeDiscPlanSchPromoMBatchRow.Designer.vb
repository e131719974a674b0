Partial Public Class ims20741AcPromotionRangeDiscSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionRangeDiscPlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors. GeneratedCode marks
        ''' them as TypedDataSetGenerator output, and regenerating the dataset from its schema
        ''' replaces anything edited by hand here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                ' Columns that may hold DBNull wrap the read in Try. The caller then gets a
                ' StrongTypingException naming the column and table, with the original
                ' InvalidCastException kept as its inner exception.
                Try 
                    ' CType from DBNull.Value to String throws instead of returning Nothing, so an
                    ' unset EditBy is never read as an empty name. Call IsEditByNull first when
                    ' the value may be absent.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message says DBNull because the column's storage type already fixes what
                    ' can be stored, so a failed cast here means the field is empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionRangeDiscPlanSchPromoM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer. The column's type and constraints are
                ' checked here, change events fire, and a row that is in the table and Unchanged
                ' becomes Modified.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Date is a value type, so there is no Nothing to hand back for an empty
                    ' field. The exception is the only signal, so check IsEditDateNull before
                    ' reading.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionRangeDiscPlanSchPromoM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a Date property stores Date.MinValue (1/1/0001 00:00), not
                ' DBNull. Use SetEditDateNull to clear the field.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Unlike the nullable columns, Stamp is read without Try. A DBNull here reaches
                ' the caller as a plain InvalidCastException, not a StrongTypingException.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.StampColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and stored as given. The setter does not change or check
                ' the value.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                ' Read without Try, so DBNull surfaces as a bare InvalidCastException. Any string
                ' the column accepts is stored, and no set of allowed flag values is enforced
                ' here.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchIsConfirmedColumn),String)
            End Get
            Set
                ' Changing this flag does not touch SchConfirmDate or SchConfirmBy. A caller that
                ' changes the confirmation state sets or clears those columns itself.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    ' SchConfirmDate and SchConfirmBy are separate nullable columns. Nothing in
                    ' this class keeps them consistent with SchIsConfirmed, so a confirmed row can
                    ' still have both empty.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'AcPromotionRangeDiscPlanSchPromoM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    ' May be DBNull even when SchConfirmDate holds a value. Each field is checked
                    ' separately with its own Is...Null method.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'AcPromotionRangeDiscPlanSchPromoM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                ' Read without Try, like SchIsConfirmed. DBNull surfaces as InvalidCastException.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchIsCanceledColumn),String)
            End Get
            Set
                ' Setting the cancel flag leaves SchCancelDate and SchCancelBy as they were. Those
                ' columns are set or cleared by the caller.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    ' Same rule as SchConfirmDate: the cancel date is independent of
                    ' SchIsCanceled. Check IsSchCancelDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'AcPromotionRangeDiscPlanSchPromoM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'AcPromotionRangeDiscPlanSchPromoM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' IsNull tests the current version of the field. Use it before reading CreateBy, which
            ' throws on DBNull.
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull is DBNull.Value. Assigning it through the indexer is how a nullable
            ' column is cleared. If the column does not allow DBNull, this assignment throws
            ' NoNullAllowedException.
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' For Date columns this is the only way to store an empty value, because the typed
            ' setter turns Nothing into Date.MinValue.
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' After this call EditDate throws StrongTypingException until a new Date is assigned.
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmDateNull() As Boolean
            ' Confirmation and cancellation dates are cleared one column at a time. Clearing the
            ' date leaves the matching By column and flag untouched.
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmDateNull()
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelDateNull()
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelByNull()
            Me(Me.tableAcPromotionRangeDiscPlanSchPromoM.SchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionRangeDiscPlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table. Me.Table has no value
            ' until this call has run.
            MyBase.New(rb)
            ' The cast succeeds only when the builder belongs to an
            ' AcPromotionRangeDiscPlanSchPromoMBatchDataTable. A builder from any other table
            ' throws InvalidCastException here, before any property can be used.
            Me.tableAcPromotionRangeDiscPlanSchPromoMBatch = CType(Me.Table,AcPromotionRangeDiscPlanSchPromoMBatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMBatchID() As String
            Get
                ' Key and reference columns are read without Try. An empty one surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMID() As String
            Get
                ' This value is stored as given. Linking the batch to a schedule row depends on it
                ' matching that row's AcPromotionRangeDiscPlanSchPromoMID.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.AcPromotionRangeDiscPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' CreateBy and CreateDate are nullable on the batch, so a batch row can exist
                    ' with no creator recorded. Check IsCreateByNull and IsCreateDateNull first.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionRangeDiscPlanSchPromoMBatch' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionRangeDiscPlanSchPromoMBatch"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionRangeDiscPlanSchPromoMBatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionRangeDiscPlanSchPromoMBatch' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' As on the schedule row, Stamp has no Try here. DBNull gives a bare
                ' InvalidCastException.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                ' BatchIsConfirmed and BatchIsCanceled are read without Try. Their matching date
                ' and By columns are nullable and are kept in step by the caller, not by this
                ' class.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    ' Batch confirmation is stored apart from the schedule's SchConfirmDate.
                    ' Confirming one row changes nothing on the other.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'AcPromotionRangeDiscPlanSchPromo"& _ 
                            "MBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'AcPromotionRangeDiscPlanSchPromoMBa"& _ 
                            "tch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    ' An empty BatchCancelDate throws StrongTypingException. A Date cannot
                    ' represent a missing value.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'AcPromotionRangeDiscPlanSchPromoM"& _ 
                            "Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'AcPromotionRangeDiscPlanSchPromoMBat"& _ 
                            "ch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsApplyToAllMemberGroup() As String
            Get
                ' Member-group scope is read without Try, so DBNull gives a bare
                ' InvalidCastException.
                Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.IsApplyToAllMemberGroupColumn),String)
            End Get
            Set
                ' Any string the column accepts is stored. This setter does not validate the
                ' flag's values.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.IsApplyToAllMemberGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableLimitedQty() As String
            Get
                Try 
                    ' IsEnableLimitedQty may be DBNull, unlike IsApplyToAllMemberGroup. Reading it
                    ' on a row where it was never set throws StrongTypingException.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.IsEnableLimitedQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableLimitedQty' in table 'AcPromotionRangeDiscPlanSchProm"& _ 
                            "oMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.IsEnableLimitedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForMemberOnly() As String
            Get
                Try 
                    ' LimitedQtyForMemberOnly may be DBNull. Nothing here ties it to
                    ' IsEnableLimitedQty, so each of the three limited-quantity fields is checked
                    ' on its own before reading.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForMemberOnly' in table 'AcPromotionRangeDiscPlanSch"& _ 
                            "PromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForPromotionPeriodOnly() As String
            Get
                Try 
                    ' Same rule as LimitedQtyForMemberOnly. A value can be present here while
                    ' IsEnableLimitedQty is empty, or the reverse.
                    Return CType(Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForPromotionPeriodOnly' in table 'AcPromotionRangeDi"& _ 
                            "scPlanSchPromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value replaces DBNull. Clearing it again needs the column's
                ' Set...Null method, not Nothing.
                Me(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

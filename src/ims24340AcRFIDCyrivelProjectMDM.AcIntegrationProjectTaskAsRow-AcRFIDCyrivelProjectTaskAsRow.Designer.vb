Option Strict Off
Option Explicit On

Partial Public Class ims24340AcRFIDCyrivelProjectMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcIntegrationProjectTaskAsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcIntegrationTaskMID() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.AcIntegrationTaskMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.AcIntegrationTaskMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsTaskActive() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.IsTaskActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.IsTaskActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoTask() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.IsAutoTaskColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.IsAutoTaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.LastSyncDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSyncDate' in table 'AcIntegrationProjectTaskAs' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.SyncStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncStartTime' in table 'AcIntegrationProjectTaskAs' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.SyncStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.SyncEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncEndTime' in table 'AcIntegrationProjectTaskAs' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.SyncEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.SyncStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncStatus' in table 'AcIntegrationProjectTaskAs' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.SyncStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.SyncLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncLog' in table 'AcIntegrationProjectTaskAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.SyncLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncTriggerMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.SyncTriggerMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncTriggerMethod' in table 'AcIntegrationProjectTaskAs' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.SyncTriggerMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcIntegrationProjectTaskAs.SyncByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncBy' in table 'AcIntegrationProjectTaskAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.SyncByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcIntegrationTaskMDesc() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.AcIntegrationTaskMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.AcIntegrationTaskMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaskMethod() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.TaskMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.TaskMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaskType() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.TaskTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.TaskTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaskRemark() As String
            Get
                Return CType(Me(Me.tableAcIntegrationProjectTaskAs.TaskRemarkColumn),String)
            End Get
            Set
                Me(Me.tableAcIntegrationProjectTaskAs.TaskRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastSyncDateNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.LastSyncDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastSyncDateNull()
            Me(Me.tableAcIntegrationProjectTaskAs.LastSyncDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.SyncStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncStartTimeNull()
            Me(Me.tableAcIntegrationProjectTaskAs.SyncStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.SyncEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncEndTimeNull()
            Me(Me.tableAcIntegrationProjectTaskAs.SyncEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.SyncStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncStatusNull()
            Me(Me.tableAcIntegrationProjectTaskAs.SyncStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncLogNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.SyncLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncLogNull()
            Me(Me.tableAcIntegrationProjectTaskAs.SyncLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncTriggerMethodNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.SyncTriggerMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncTriggerMethodNull()
            Me(Me.tableAcIntegrationProjectTaskAs.SyncTriggerMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSyncByNull() As Boolean
            Return Me.IsNull(Me.tableAcIntegrationProjectTaskAs.SyncByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSyncByNull()
            Me(Me.tableAcIntegrationProjectTaskAs.SyncByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcRFIDCyrivelProjectTaskAsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcRFIDCyrivelProjectTaskAs As AcRFIDCyrivelProjectTaskAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcRFIDCyrivelProjectTaskAs = CType(Me.Table,AcRFIDCyrivelProjectTaskAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcRFIDCyrivelProjectTaskAsID() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelProjectTaskAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelProjectTaskAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcRFIDCyrivelProjectMID() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelProjectMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelProjectMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcRFIDCyrivelTaskMID() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelTaskMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelTaskMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsTaskActive() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.IsTaskActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.IsTaskActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoTask() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.IsAutoTaskColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.IsAutoTaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.LastSyncDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSyncDate' in table 'AcRFIDCyrivelProjectTaskAs' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncStartTime' in table 'AcRFIDCyrivelProjectTaskAs' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncEndTime' in table 'AcRFIDCyrivelProjectTaskAs' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncStatus' in table 'AcRFIDCyrivelProjectTaskAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncLog' in table 'AcRFIDCyrivelProjectTaskAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncTriggerMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncTriggerMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncTriggerMethod' in table 'AcRFIDCyrivelProjectTaskAs' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncTriggerMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyncBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncBy' in table 'AcRFIDCyrivelProjectTaskAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.SyncByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcRFIDCyrivelTaskMDesc() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelTaskMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.AcRFIDCyrivelTaskMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaskMethod() As String
            Get
                Return CType(Me(Me.tableAcRFIDCyrivelProjectTaskAs.TaskMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcRFIDCyrivelProjectTaskAs.TaskMethodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

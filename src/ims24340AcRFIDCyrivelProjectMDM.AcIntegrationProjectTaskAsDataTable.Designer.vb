Option Strict Off
Option Explicit On

Partial Public Class ims24340AcRFIDCyrivelProjectMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcIntegrationProjectTaskAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcIntegrationProjectTaskAsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcIntegrationTaskMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcIntegrationTaskMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaskMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaskTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaskRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcIntegrationProjectTaskAsRow
            Get
                Return CType(Me.Rows(index),AcIntegrationProjectTaskAsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcIntegrationProjectTaskAsRowChanging As AcIntegrationProjectTaskAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcIntegrationProjectTaskAsRowChanged As AcIntegrationProjectTaskAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcIntegrationProjectTaskAsRowDeleting As AcIntegrationProjectTaskAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcIntegrationProjectTaskAsRowDeleted As AcIntegrationProjectTaskAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcIntegrationProjectTaskAsRow(ByVal row As AcIntegrationProjectTaskAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcIntegrationProjectTaskAsRow( _
                    ByVal AcIntegrationProjectTaskAsID As String,  _
                    ByVal AcIntegrationProjectMID As String,  _
                    ByVal AcIntegrationTaskMID As String,  _
                    ByVal IsTaskActive As String,  _
                    ByVal IsAutoTask As String,  _
                    ByVal LastSyncDate As Date,  _
                    ByVal SyncStartTime As Date,  _
                    ByVal SyncEndTime As Date,  _
                    ByVal SyncStatus As String,  _
                    ByVal SyncLog As String,  _
                    ByVal SyncTriggerMethod As String,  _
                    ByVal SyncBy As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcIntegrationTaskMDesc As String,  _
                    ByVal TaskMethod As String,  _
                    ByVal TaskType As String,  _
                    ByVal TaskRemark As String) As AcIntegrationProjectTaskAsRow
            Dim rowAcIntegrationProjectTaskAsRow As AcIntegrationProjectTaskAsRow = CType(Me.NewRow,AcIntegrationProjectTaskAsRow)
            Dim columnValuesArray() As Object = New Object() {AcIntegrationProjectTaskAsID, AcIntegrationProjectMID, AcIntegrationTaskMID, IsTaskActive, IsAutoTask, LastSyncDate, SyncStartTime, SyncEndTime, SyncStatus, SyncLog, SyncTriggerMethod, SyncBy, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcIntegrationTaskMDesc, TaskMethod, TaskType, TaskRemark}
            rowAcIntegrationProjectTaskAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcIntegrationProjectTaskAsRow)
            Return rowAcIntegrationProjectTaskAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcIntegrationProjectTaskAsID(ByVal AcIntegrationProjectTaskAsID As String) As AcIntegrationProjectTaskAsRow
            Return CType(Me.Rows.Find(New Object() {AcIntegrationProjectTaskAsID}),AcIntegrationProjectTaskAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcIntegrationProjectTaskAsDataTable = CType(MyBase.Clone,AcIntegrationProjectTaskAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcIntegrationProjectTaskAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcIntegrationProjectTaskAsID = MyBase.Columns("AcIntegrationProjectTaskAsID")
            Me.columnAcIntegrationProjectMID = MyBase.Columns("AcIntegrationProjectMID")
            Me.columnAcIntegrationTaskMID = MyBase.Columns("AcIntegrationTaskMID")
            Me.columnIsTaskActive = MyBase.Columns("IsTaskActive")
            Me.columnIsAutoTask = MyBase.Columns("IsAutoTask")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
            Me.columnSyncStartTime = MyBase.Columns("SyncStartTime")
            Me.columnSyncEndTime = MyBase.Columns("SyncEndTime")
            Me.columnSyncStatus = MyBase.Columns("SyncStatus")
            Me.columnSyncLog = MyBase.Columns("SyncLog")
            Me.columnSyncTriggerMethod = MyBase.Columns("SyncTriggerMethod")
            Me.columnSyncBy = MyBase.Columns("SyncBy")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcIntegrationTaskMDesc = MyBase.Columns("AcIntegrationTaskMDesc")
            Me.columnTaskMethod = MyBase.Columns("TaskMethod")
            Me.columnTaskType = MyBase.Columns("TaskType")
            Me.columnTaskRemark = MyBase.Columns("TaskRemark")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcIntegrationProjectTaskAsID = New Global.System.Data.DataColumn("AcIntegrationProjectTaskAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcIntegrationProjectTaskAsID)
            Me.columnAcIntegrationProjectMID = New Global.System.Data.DataColumn("AcIntegrationProjectMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcIntegrationProjectMID)
            Me.columnAcIntegrationTaskMID = New Global.System.Data.DataColumn("AcIntegrationTaskMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcIntegrationTaskMID)
            Me.columnIsTaskActive = New Global.System.Data.DataColumn("IsTaskActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTaskActive)
            Me.columnIsAutoTask = New Global.System.Data.DataColumn("IsAutoTask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoTask)
            Me.columnLastSyncDate = New Global.System.Data.DataColumn("LastSyncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDate)
            Me.columnSyncStartTime = New Global.System.Data.DataColumn("SyncStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncStartTime)
            Me.columnSyncEndTime = New Global.System.Data.DataColumn("SyncEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncEndTime)
            Me.columnSyncStatus = New Global.System.Data.DataColumn("SyncStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncStatus)
            Me.columnSyncLog = New Global.System.Data.DataColumn("SyncLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncLog)
            Me.columnSyncTriggerMethod = New Global.System.Data.DataColumn("SyncTriggerMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncTriggerMethod)
            Me.columnSyncBy = New Global.System.Data.DataColumn("SyncBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncBy)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcIntegrationTaskMDesc = New Global.System.Data.DataColumn("AcIntegrationTaskMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcIntegrationTaskMDesc)
            Me.columnTaskMethod = New Global.System.Data.DataColumn("TaskMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskMethod)
            Me.columnTaskType = New Global.System.Data.DataColumn("TaskType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskType)
            Me.columnTaskRemark = New Global.System.Data.DataColumn("TaskRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskRemark)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcIntegrationProjectTaskAs", New Global.System.Data.DataColumn() {Me.columnAcIntegrationProjectTaskAsID}, true))
            Me.columnAcIntegrationProjectTaskAsID.AllowDBNull = false
            Me.columnAcIntegrationProjectTaskAsID.Unique = true
            Me.columnAcIntegrationProjectTaskAsID.Caption = "Record ID"
            Me.columnAcIntegrationProjectTaskAsID.MaxLength = 40
            Me.columnAcIntegrationProjectMID.AllowDBNull = false
            Me.columnAcIntegrationProjectMID.Caption = "Project ID"
            Me.columnAcIntegrationProjectMID.MaxLength = 20
            Me.columnAcIntegrationTaskMID.AllowDBNull = false
            Me.columnAcIntegrationTaskMID.Caption = "Task ID"
            Me.columnAcIntegrationTaskMID.MaxLength = 60
            Me.columnIsTaskActive.AllowDBNull = false
            Me.columnIsTaskActive.Caption = "Is Task Active"
            Me.columnIsTaskActive.MaxLength = 1
            Me.columnIsAutoTask.AllowDBNull = false
            Me.columnIsAutoTask.Caption = "Is Auto Task"
            Me.columnIsAutoTask.MaxLength = 1
            Me.columnLastSyncDate.Caption = "Last Sync Date"
            Me.columnSyncStartTime.Caption = "Sync Start Time"
            Me.columnSyncEndTime.Caption = "Sync End Time"
            Me.columnSyncStatus.Caption = "Sync Status"
            Me.columnSyncStatus.MaxLength = 10
            Me.columnSyncLog.Caption = "Sync Log"
            Me.columnSyncTriggerMethod.Caption = "Sync Trigger Method"
            Me.columnSyncTriggerMethod.MaxLength = 10
            Me.columnSyncBy.Caption = "Sync By"
            Me.columnSyncBy.MaxLength = 20
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 200
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            Me.columnAcIntegrationTaskMDesc.AllowDBNull = false
            Me.columnAcIntegrationTaskMDesc.Caption = "Task Description"
            Me.columnAcIntegrationTaskMDesc.MaxLength = 100
            Me.columnTaskMethod.AllowDBNull = false
            Me.columnTaskMethod.Caption = "Task Method"
            Me.columnTaskMethod.MaxLength = 10
            Me.columnTaskType.AllowDBNull = false
            Me.columnTaskType.Caption = "Task Type"
            Me.columnTaskType.MaxLength = 20
            Me.columnTaskRemark.AllowDBNull = false
            Me.columnTaskRemark.Caption = "Task Remark"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcIntegrationProjectTaskAsRow() As AcIntegrationProjectTaskAsRow
            Return CType(Me.NewRow,AcIntegrationProjectTaskAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcIntegrationProjectTaskAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcIntegrationProjectTaskAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcIntegrationProjectTaskAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcIntegrationProjectTaskAsRowChanged(Me, New AcIntegrationProjectTaskAsRowChangeEvent(CType(e.Row,AcIntegrationProjectTaskAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcIntegrationProjectTaskAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcIntegrationProjectTaskAsRowChanging(Me, New AcIntegrationProjectTaskAsRowChangeEvent(CType(e.Row,AcIntegrationProjectTaskAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcIntegrationProjectTaskAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcIntegrationProjectTaskAsRowDeleted(Me, New AcIntegrationProjectTaskAsRowChangeEvent(CType(e.Row,AcIntegrationProjectTaskAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcIntegrationProjectTaskAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcIntegrationProjectTaskAsRowDeleting(Me, New AcIntegrationProjectTaskAsRowChangeEvent(CType(e.Row,AcIntegrationProjectTaskAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcIntegrationProjectTaskAsRow(ByVal row As AcIntegrationProjectTaskAsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

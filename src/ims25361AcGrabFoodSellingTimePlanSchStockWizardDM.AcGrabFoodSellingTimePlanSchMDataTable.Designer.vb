Option Strict Off
Option Explicit On

Partial Public Class ims25361AcGrabFoodSellingTimePlanSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabFoodSellingTimePlanSchMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGrabFoodSellingTimePlanSchMRow)
        
        Private columnAcGrabFoodSellingTimePlanSchMID As Global.System.Data.DataColumn
        
        Private columnAcGrabFoodSellingTimePlanSchMDesc As Global.System.Data.DataColumn
        
        Private columnAcGrabFoodSellingTimePlanMID As Global.System.Data.DataColumn
        
        Private columnEffectiveFrom As Global.System.Data.DataColumn
        
        Private columnInvalidFrom As Global.System.Data.DataColumn
        
        Private columnIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvalidFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvalidFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllDayEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllDayEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGrabFoodSellingTimePlanSchMRow
            Get
                Return CType(Me.Rows(index),AcGrabFoodSellingTimePlanSchMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodSellingTimePlanSchMRowChanging As AcGrabFoodSellingTimePlanSchMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodSellingTimePlanSchMRowChanged As AcGrabFoodSellingTimePlanSchMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodSellingTimePlanSchMRowDeleting As AcGrabFoodSellingTimePlanSchMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodSellingTimePlanSchMRowDeleted As AcGrabFoodSellingTimePlanSchMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGrabFoodSellingTimePlanSchMRow(ByVal row As AcGrabFoodSellingTimePlanSchMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGrabFoodSellingTimePlanSchMRow(ByVal AcGrabFoodSellingTimePlanSchMID As String, ByVal AcGrabFoodSellingTimePlanSchMDesc As String, ByVal AcGrabFoodSellingTimePlanMID As String, ByVal EffectiveFrom As Date, ByVal InvalidFrom As Date, ByVal IsAllDayEvent As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcGrabFoodSellingTimePlanSchMRow
            Dim rowAcGrabFoodSellingTimePlanSchMRow As AcGrabFoodSellingTimePlanSchMRow = CType(Me.NewRow,AcGrabFoodSellingTimePlanSchMRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabFoodSellingTimePlanSchMID, AcGrabFoodSellingTimePlanSchMDesc, AcGrabFoodSellingTimePlanMID, EffectiveFrom, InvalidFrom, IsAllDayEvent, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcGrabFoodSellingTimePlanSchMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabFoodSellingTimePlanSchMRow)
            Return rowAcGrabFoodSellingTimePlanSchMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGrabFoodSellingTimePlanSchMID(ByVal AcGrabFoodSellingTimePlanSchMID As String) As AcGrabFoodSellingTimePlanSchMRow
            Return CType(Me.Rows.Find(New Object() {AcGrabFoodSellingTimePlanSchMID}),AcGrabFoodSellingTimePlanSchMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabFoodSellingTimePlanSchMDataTable = CType(MyBase.Clone,AcGrabFoodSellingTimePlanSchMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabFoodSellingTimePlanSchMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGrabFoodSellingTimePlanSchMID = MyBase.Columns("AcGrabFoodSellingTimePlanSchMID")
            Me.columnAcGrabFoodSellingTimePlanSchMDesc = MyBase.Columns("AcGrabFoodSellingTimePlanSchMDesc")
            Me.columnAcGrabFoodSellingTimePlanMID = MyBase.Columns("AcGrabFoodSellingTimePlanMID")
            Me.columnEffectiveFrom = MyBase.Columns("EffectiveFrom")
            Me.columnInvalidFrom = MyBase.Columns("InvalidFrom")
            Me.columnIsAllDayEvent = MyBase.Columns("IsAllDayEvent")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGrabFoodSellingTimePlanSchMID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanSchMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanSchMID)
            Me.columnAcGrabFoodSellingTimePlanSchMDesc = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanSchMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanSchMDesc)
            Me.columnAcGrabFoodSellingTimePlanMID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanMID)
            Me.columnEffectiveFrom = New Global.System.Data.DataColumn("EffectiveFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveFrom)
            Me.columnInvalidFrom = New Global.System.Data.DataColumn("InvalidFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalidFrom)
            Me.columnIsAllDayEvent = New Global.System.Data.DataColumn("IsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllDayEvent)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGrabFoodSellingTimePlanSchMID}, true))
            Me.columnAcGrabFoodSellingTimePlanSchMID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanSchMID.Unique = true
            Me.columnAcGrabFoodSellingTimePlanSchMID.MaxLength = 40
            Me.columnAcGrabFoodSellingTimePlanSchMDesc.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanSchMDesc.MaxLength = 100
            Me.columnAcGrabFoodSellingTimePlanMID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanMID.MaxLength = 20
            Me.columnEffectiveFrom.AllowDBNull = false
            Me.columnInvalidFrom.AllowDBNull = false
            Me.columnIsAllDayEvent.AllowDBNull = false
            Me.columnIsAllDayEvent.MaxLength = 1
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGrabFoodSellingTimePlanSchMRow() As AcGrabFoodSellingTimePlanSchMRow
            Return CType(Me.NewRow,AcGrabFoodSellingTimePlanSchMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabFoodSellingTimePlanSchMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabFoodSellingTimePlanSchMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGrabFoodSellingTimePlanSchMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanSchMRowChanged(Me, New AcGrabFoodSellingTimePlanSchMRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanSchMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabFoodSellingTimePlanSchMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanSchMRowChanging(Me, New AcGrabFoodSellingTimePlanSchMRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanSchMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabFoodSellingTimePlanSchMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanSchMRowDeleted(Me, New AcGrabFoodSellingTimePlanSchMRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanSchMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabFoodSellingTimePlanSchMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodSellingTimePlanSchMRowDeleting(Me, New AcGrabFoodSellingTimePlanSchMRowChangeEvent(CType(e.Row,AcGrabFoodSellingTimePlanSchMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGrabFoodSellingTimePlanSchMRow(ByVal row As AcGrabFoodSellingTimePlanSchMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

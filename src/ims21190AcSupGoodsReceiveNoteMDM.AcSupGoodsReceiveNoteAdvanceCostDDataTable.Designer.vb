Option Strict Off
Option Explicit On

Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupGoodsReceiveNoteAdvanceCostDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupGoodsReceiveNoteAdvanceCostDRow)
        
        Private columnAcSupGoodsReceiveNoteAdvanceCostDID As Global.System.Data.DataColumn
        
        Private columnAcCostTypeAdvanceID As Global.System.Data.DataColumn
        
        Private columnAcSupGoodsReceiveNoteMID As Global.System.Data.DataColumn
        
        Private columnItemAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupGoodsReceiveNoteAdvanceCostD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupGoodsReceiveNoteAdvanceCostDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupGoodsReceiveNoteAdvanceCostDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostTypeAdvanceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostTypeAdvanceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupGoodsReceiveNoteMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupGoodsReceiveNoteMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemAdvanceCostAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemAdvanceCostAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemLocalAdvanceCostAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalAdvanceCostAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupGoodsReceiveNoteAdvanceCostDRow
            Get
                Return CType(Me.Rows(index),AcSupGoodsReceiveNoteAdvanceCostDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostDRowChanging As AcSupGoodsReceiveNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostDRowChanged As AcSupGoodsReceiveNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostDRowDeleting As AcSupGoodsReceiveNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostDRowDeleted As AcSupGoodsReceiveNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupGoodsReceiveNoteAdvanceCostDRow(ByVal row As AcSupGoodsReceiveNoteAdvanceCostDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupGoodsReceiveNoteAdvanceCostDRow(ByVal AcSupGoodsReceiveNoteAdvanceCostDID As String, ByVal AcCostTypeAdvanceID As String, ByVal AcSupGoodsReceiveNoteMID As String, ByVal ItemAdvanceCostAmount As Decimal, ByVal ItemLocalAdvanceCostAmount As Decimal, ByVal ItemNo As Integer, ByVal AcStockID As String, ByVal AcStockUOMID As String) As AcSupGoodsReceiveNoteAdvanceCostDRow
            Dim rowAcSupGoodsReceiveNoteAdvanceCostDRow As AcSupGoodsReceiveNoteAdvanceCostDRow = CType(Me.NewRow,AcSupGoodsReceiveNoteAdvanceCostDRow)
            Dim columnValuesArray() As Object = New Object() {AcSupGoodsReceiveNoteAdvanceCostDID, AcCostTypeAdvanceID, AcSupGoodsReceiveNoteMID, ItemAdvanceCostAmount, ItemLocalAdvanceCostAmount, ItemNo, AcStockID, AcStockUOMID}
            rowAcSupGoodsReceiveNoteAdvanceCostDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupGoodsReceiveNoteAdvanceCostDRow)
            Return rowAcSupGoodsReceiveNoteAdvanceCostDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupGoodsReceiveNoteAdvanceCostDID(ByVal AcSupGoodsReceiveNoteAdvanceCostDID As String) As AcSupGoodsReceiveNoteAdvanceCostDRow
            Return CType(Me.Rows.Find(New Object() {AcSupGoodsReceiveNoteAdvanceCostDID}),AcSupGoodsReceiveNoteAdvanceCostDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupGoodsReceiveNoteAdvanceCostDDataTable = CType(MyBase.Clone,AcSupGoodsReceiveNoteAdvanceCostDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupGoodsReceiveNoteAdvanceCostDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupGoodsReceiveNoteAdvanceCostDID = MyBase.Columns("AcSupGoodsReceiveNoteAdvanceCostDID")
            Me.columnAcCostTypeAdvanceID = MyBase.Columns("AcCostTypeAdvanceID")
            Me.columnAcSupGoodsReceiveNoteMID = MyBase.Columns("AcSupGoodsReceiveNoteMID")
            Me.columnItemAdvanceCostAmount = MyBase.Columns("ItemAdvanceCostAmount")
            Me.columnItemLocalAdvanceCostAmount = MyBase.Columns("ItemLocalAdvanceCostAmount")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupGoodsReceiveNoteAdvanceCostDID = New Global.System.Data.DataColumn("AcSupGoodsReceiveNoteAdvanceCostDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGoodsReceiveNoteAdvanceCostDID)
            Me.columnAcCostTypeAdvanceID = New Global.System.Data.DataColumn("AcCostTypeAdvanceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostTypeAdvanceID)
            Me.columnAcSupGoodsReceiveNoteMID = New Global.System.Data.DataColumn("AcSupGoodsReceiveNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGoodsReceiveNoteMID)
            Me.columnItemAdvanceCostAmount = New Global.System.Data.DataColumn("ItemAdvanceCostAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAdvanceCostAmount)
            Me.columnItemLocalAdvanceCostAmount = New Global.System.Data.DataColumn("ItemLocalAdvanceCostAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalAdvanceCostAmount)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupInvoiceDSerial", New Global.System.Data.DataColumn() {Me.columnAcSupGoodsReceiveNoteAdvanceCostDID}, true))
            Me.columnAcSupGoodsReceiveNoteAdvanceCostDID.AllowDBNull = false
            Me.columnAcSupGoodsReceiveNoteAdvanceCostDID.Unique = true
            Me.columnAcSupGoodsReceiveNoteAdvanceCostDID.Caption = "Record ID"
            Me.columnAcSupGoodsReceiveNoteAdvanceCostDID.MaxLength = 40
            Me.columnAcCostTypeAdvanceID.AllowDBNull = false
            Me.columnAcCostTypeAdvanceID.Caption = "Advance Cost Type"
            Me.columnAcSupGoodsReceiveNoteMID.AllowDBNull = false
            Me.columnAcSupGoodsReceiveNoteMID.Caption = "Document Number"
            Me.columnAcSupGoodsReceiveNoteMID.MaxLength = 20
            Me.columnItemAdvanceCostAmount.AllowDBNull = false
            Me.columnItemAdvanceCostAmount.Caption = "Advance Cost Amount"
            Me.columnItemLocalAdvanceCostAmount.AllowDBNull = false
            Me.columnItemLocalAdvanceCostAmount.Caption = "Local Advance Cost Amount"
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupGoodsReceiveNoteAdvanceCostDRow() As AcSupGoodsReceiveNoteAdvanceCostDRow
            Return CType(Me.NewRow,AcSupGoodsReceiveNoteAdvanceCostDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupGoodsReceiveNoteAdvanceCostDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupGoodsReceiveNoteAdvanceCostDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSupGoodsReceiveNoteAdvanceCostDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupGoodsReceiveNoteAdvanceCostDRowChanged(Me, New AcSupGoodsReceiveNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupGoodsReceiveNoteAdvanceCostDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupGoodsReceiveNoteAdvanceCostDRowChanging(Me, New AcSupGoodsReceiveNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupGoodsReceiveNoteAdvanceCostDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupGoodsReceiveNoteAdvanceCostDRowDeleted(Me, New AcSupGoodsReceiveNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupGoodsReceiveNoteAdvanceCostDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupGoodsReceiveNoteAdvanceCostDRowDeleting(Me, New AcSupGoodsReceiveNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

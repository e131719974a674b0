Option Strict Off
Option Explicit On

Partial Public Class ims25960AcGrabMartSellingTimePlanMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
        
        Private columnAcGrabMartSellingTimePlanMID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanMDesc As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanSchMID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanSchMDesc As Global.System.Data.DataColumn
        
        Private columnEffectiveFrom As Global.System.Data.DataColumn
        
        Private columnInvalidFrom As Global.System.Data.DataColumn
        
        Private columnIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanCategoryAsID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartCategoryID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartCategoryName As Global.System.Data.DataColumn
        
        Private columnAcGrabMartSellingTimePlanCategoryItemAsID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartItemID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnIsSpecialTypeItem As Global.System.Data.DataColumn
        
        Private columnMenuItemName As Global.System.Data.DataColumn
        
        Private columnMenuItemDescription As Global.System.Data.DataColumn
        
        Private columnItemPrice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_AcGrabMartSellingTimePlanCategoryItemAsEx"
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
        Public ReadOnly Property AcGrabMartSellingTimePlanMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanSchMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanSchMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanSchMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanSchMDesc
            End Get
        End Property
        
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
        Public ReadOnly Property AcGrabMartSellingTimePlanCategoryAsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanCategoryAsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartCategoryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartCategoryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartSellingTimePlanCategoryItemAsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartSellingTimePlanCategoryItemAsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabMartItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartItemID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSpecialTypeItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSpecialTypeItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MenuItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MenuItemDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuItemDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemPrice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
            Get
                Return CType(Me.Rows(index),Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChanging As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChanged As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowDeleting As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowDeleted As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow(ByVal row As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow(ByVal AcGrabMartSellingTimePlanMID As String, ByVal AcGrabMartSellingTimePlanMDesc As String, ByVal AcGrabMartSellingTimePlanSchMID As String, ByVal AcGrabMartSellingTimePlanSchMDesc As String, ByVal EffectiveFrom As Date, ByVal InvalidFrom As Date, ByVal IsAllDayEvent As String, ByVal AcGrabMartSellingTimePlanCategoryAsID As String, ByVal AcGrabMartCategoryID As String, ByVal AcGrabMartCategoryName As String, ByVal AcGrabMartSellingTimePlanCategoryItemAsID As String, ByVal AcGrabMartItemID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal IsSpecialTypeItem As String, ByVal MenuItemName As String, ByVal MenuItemDescription As String, ByVal ItemPrice As Decimal) As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
            Dim rowAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow = CType(Me.NewRow,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabMartSellingTimePlanMID, AcGrabMartSellingTimePlanMDesc, AcGrabMartSellingTimePlanSchMID, AcGrabMartSellingTimePlanSchMDesc, EffectiveFrom, InvalidFrom, IsAllDayEvent, AcGrabMartSellingTimePlanCategoryAsID, AcGrabMartCategoryID, AcGrabMartCategoryName, AcGrabMartSellingTimePlanCategoryItemAsID, AcGrabMartItemID, AcStockID, AcStockUOMID, IsSpecialTypeItem, MenuItemName, MenuItemDescription, ItemPrice}
            rowAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow)
            Return rowAcvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable = CType(MyBase.Clone,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGrabMartSellingTimePlanMID = MyBase.Columns("AcGrabMartSellingTimePlanMID")
            Me.columnAcGrabMartSellingTimePlanMDesc = MyBase.Columns("AcGrabMartSellingTimePlanMDesc")
            Me.columnAcGrabMartSellingTimePlanSchMID = MyBase.Columns("AcGrabMartSellingTimePlanSchMID")
            Me.columnAcGrabMartSellingTimePlanSchMDesc = MyBase.Columns("AcGrabMartSellingTimePlanSchMDesc")
            Me.columnEffectiveFrom = MyBase.Columns("EffectiveFrom")
            Me.columnInvalidFrom = MyBase.Columns("InvalidFrom")
            Me.columnIsAllDayEvent = MyBase.Columns("IsAllDayEvent")
            Me.columnAcGrabMartSellingTimePlanCategoryAsID = MyBase.Columns("AcGrabMartSellingTimePlanCategoryAsID")
            Me.columnAcGrabMartCategoryID = MyBase.Columns("AcGrabMartCategoryID")
            Me.columnAcGrabMartCategoryName = MyBase.Columns("AcGrabMartCategoryName")
            Me.columnAcGrabMartSellingTimePlanCategoryItemAsID = MyBase.Columns("AcGrabMartSellingTimePlanCategoryItemAsID")
            Me.columnAcGrabMartItemID = MyBase.Columns("AcGrabMartItemID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnIsSpecialTypeItem = MyBase.Columns("IsSpecialTypeItem")
            Me.columnMenuItemName = MyBase.Columns("MenuItemName")
            Me.columnMenuItemDescription = MyBase.Columns("MenuItemDescription")
            Me.columnItemPrice = MyBase.Columns("ItemPrice")
        End Sub
        
    End Class
    
End Class

' Defines a strongly typed promo-day table inside the typed DataSet, with twelve columns (string
' IDs and codes, start and end dates, audit fields and an integer Stamp), a primary key on the day
' ID, and typed row access, add, find and change notification. The public constructor brackets
' InitClass with BeginInit and EndInit to build the columns and constraints, while the
' serialization constructor and Clone call InitVars instead, which rebinds the column fields by
' name to columns that already exist. Every row is made through NewRow, which dispatches to
' NewRowFromBuilder, so each row in the table is the typed row class that the casts throughout
' rely on. The private column fields are the state every member shares, and they must point at
' columns in this table's own collection.
Option Strict Off
Option Explicit On

Partial Public Class ims20732AcPromotionMemberGroupAdhStockWizardDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPromotionMemberGroupPlanAdhPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanAdhPromoDayRow)
        
        ''' <summary>
        ''' Cached column reference, like the eleven fields after it: InitClass sets it when it
        ''' builds the table, and InitVars sets it when it rebinds after deserialization or Clone;
        ''' the typed Column properties return these fields directly rather than looking the column
        ''' up by name.
        ''' </summary>
        Private columnAcPromotionMemberGroupPlanAdhPromoDayID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhPromoMID As Global.System.Data.DataColumn
        
        Private columnIsPromoDay As Global.System.Data.DataColumn
        
        Private columnPromoDayCode As Global.System.Data.DataColumn
        
        Private columnPromoStartTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns exist, and BeginInit and EndInit bracket
            ' InitClass so the column adds and the primary-key constraint are applied as one
            ' initialization.
            MyBase.New
            Me.TableName = "AcPromotionMemberGroupPlanAdhPromoDay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the owning
            ' DataSet, so matching values stay inherited from the DataSet instead of being pinned
            ' on this table.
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
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' finds them by name and sets the fields; calling InitClass here would try to add the
            ' same column names a second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoDayIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoDayID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPromoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPromoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoDayCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoDayCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoEndTime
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
                ' Counts every row in the Rows collection, including rows that are marked deleted
                ' but not yet accepted; detached rows made by NewRow are not counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionMemberGroupPlanAdhPromoDayRow
            Get
                ' Rows(index) throws when index is outside 0 to Count minus 1; the cast succeeds
                ' because NewRowFromBuilder makes each row the typed class.
                Return CType(Me.Rows(index),AcPromotionMemberGroupPlanAdhPromoDayRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers for these events receive the typed row and the DataRowAction; the Changed event
        ''' is raised from OnRowChanged at the end of the class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanAdhPromoDayRowChanging As AcPromotionMemberGroupPlanAdhPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanAdhPromoDayRowChanged As AcPromotionMemberGroupPlanAdhPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanAdhPromoDayRowDeleting As AcPromotionMemberGroupPlanAdhPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanAdhPromoDayRowDeleted As AcPromotionMemberGroupPlanAdhPromoDayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionMemberGroupPlanAdhPromoDayRow(ByVal row As AcPromotionMemberGroupPlanAdhPromoDayRow)
            ' Adding checks the row against the constraints: a duplicate or null day ID, or a null
            ' in any column that disallows nulls, throws, and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionMemberGroupPlanAdhPromoDayRow(ByVal AcPromotionMemberGroupPlanAdhPromoDayID As String, ByVal AcPromotionMemberGroupPlanID As String, ByVal AcPromotionMemberGroupPlanAdhPromoMID As String, ByVal IsPromoDay As String, ByVal PromoDayCode As String, ByVal PromoStartTime As Date, ByVal PromoEndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcPromotionMemberGroupPlanAdhPromoDayRow
            Dim rowAcPromotionMemberGroupPlanAdhPromoDayRow As AcPromotionMemberGroupPlanAdhPromoDayRow = CType(Me.NewRow,AcPromotionMemberGroupPlanAdhPromoDayRow)
            ' The array order must match the order in which InitClass adds the columns, because
            ' ItemArray assigns by position; for example the sixth value, PromoStartTime, goes
            ' into ordinal 5, the PromoStartTime column.
            Dim columnValuesArray() As Object = New Object() {AcPromotionMemberGroupPlanAdhPromoDayID, AcPromotionMemberGroupPlanID, AcPromotionMemberGroupPlanAdhPromoMID, IsPromoDay, PromoDayCode, PromoStartTime, PromoEndTime, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Each value is checked against its column's type and MaxLength as it is assigned, so
            ' an 11-character PromoDayCode throws here, because that column's limit is 10, and
            ' nothing is added.
            rowAcPromotionMemberGroupPlanAdhPromoDayRow.ItemArray = columnValuesArray
            ' The primary-key and non-null checks run only at this Add, so a row that fails them
            ' never joins the table, although the row object itself was already created by NewRow.
            Me.Rows.Add(rowAcPromotionMemberGroupPlanAdhPromoDayRow)
            Return rowAcPromotionMemberGroupPlanAdhPromoDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMemberGroupPlanAdhPromoDayID(ByVal AcPromotionMemberGroupPlanAdhPromoDayID As String) As AcPromotionMemberGroupPlanAdhPromoDayRow
            ' Rows.Find searches on the table's primary key, which the UniqueConstraint in
            ' InitClass sets through its true flag; it returns Nothing when no row has this ID,
            ' and the CType of Nothing is still Nothing.
            Return CType(Me.Rows.Find(New Object() {AcPromotionMemberGroupPlanAdhPromoDayID}),AcPromotionMemberGroupPlanAdhPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into the table that CreateInstance returns;
            ' InitVars then points the clone's fields at the clone's own columns by name, so its
            ' typed properties do not return Nothing or columns of another table.
            Dim cln As AcPromotionMemberGroupPlanAdhPromoDayDataTable = CType(MyBase.Clone,AcPromotionMemberGroupPlanAdhPromoDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base table calls this when it copies its schema, so the copy is this typed class
            ' and the cast in Clone succeeds.
            Return New AcPromotionMemberGroupPlanAdhPromoDayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A lookup by name returns Nothing when no column of that name exists, so renaming a
            ' column in InitClass without renaming it here leaves the matching field Nothing and
            ' the typed accessors fail only when they are used.
            Me.columnAcPromotionMemberGroupPlanAdhPromoDayID = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoDayID")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMID")
            Me.columnIsPromoDay = MyBase.Columns("IsPromoDay")
            Me.columnPromoDayCode = MyBase.Columns("PromoDayCode")
            Me.columnPromoStartTime = MyBase.Columns("PromoStartTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these adds fixes each column's ordinal, which the ItemArray in the
            ' value-taking Add overload depends on; reordering the adds here means reordering that
            ' array in the same way.
            Me.columnAcPromotionMemberGroupPlanAdhPromoDayID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanAdhPromoDayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanAdhPromoDayID)
            Me.columnAcPromotionMemberGroupPlanID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanID)
            Me.columnAcPromotionMemberGroupPlanAdhPromoMID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanAdhPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanAdhPromoMID)
            Me.columnIsPromoDay = New Global.System.Data.DataColumn("IsPromoDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPromoDay)
            Me.columnPromoDayCode = New Global.System.Data.DataColumn("PromoDayCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoDayCode)
            ' PromoStartTime, PromoEndTime, CreateDate and EditDate hold Date values, and only
            ' PromoStartTime and PromoEndTime are made non-null below.
            Me.columnPromoStartTime = New Global.System.Data.DataColumn("PromoStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoStartTime)
            Me.columnPromoEndTime = New Global.System.Data.DataColumn("PromoEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoEndTime)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is the only Integer column, and it must be set on every row because it is made
            ' non-null below.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            ' Passing true makes this constraint the primary key, which Rows.Find needs; a second
            ' row with an existing day ID is rejected when it is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionMemberGroupPlanAdhPromoDay", New Global.System.Data.DataColumn() {Me.columnAcPromotionMemberGroupPlanAdhPromoDayID}, true))
            ' Marking the key column non-null and unique matches what the primary-key constraint
            ' above already requires of it.
            Me.columnAcPromotionMemberGroupPlanAdhPromoDayID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanAdhPromoDayID.Unique = true
            ' The three ID columns each accept strings of up to 40 characters, and longer values
            ' throw when they are assigned.
            Me.columnAcPromotionMemberGroupPlanAdhPromoDayID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanAdhPromoMID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanAdhPromoMID.MaxLength = 40
            Me.columnIsPromoDay.AllowDBNull = false
            ' IsPromoDay holds at most one character, and it is required.
            Me.columnIsPromoDay.MaxLength = 1
            Me.columnPromoDayCode.AllowDBNull = false
            ' PromoDayCode is required and holds at most 10 characters.
            Me.columnPromoDayCode.MaxLength = 10
            Me.columnPromoStartTime.AllowDBNull = false
            Me.columnPromoEndTime.AllowDBNull = false
            ' CreateBy and EditBy are limited to 20 characters but stay nullable, as do CreateDate
            ' and EditDate, because none of these four is given AllowDBNull false.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp must have a value, so a row with Stamp left null fails when it is added.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionMemberGroupPlanAdhPromoDayRow() As AcPromotionMemberGroupPlanAdhPromoDayRow
            ' The new row is detached: it has the table's schema but is not counted or checked
            ' against constraints until it is passed to the single-row Add overload.
            Return CType(Me.NewRow,AcPromotionMemberGroupPlanAdhPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow dispatches here, which is why every row this table makes is the typed row
            ' class and the casts in Item, Find and the Add overloads succeed.
            Return New AcPromotionMemberGroupPlanAdhPromoDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which it uses when it needs the row
            ' type without building a row.
            Return GetType(AcPromotionMemberGroupPlanAdhPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the standard DataTable RowChanged handlers see the
            ' change before the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The implicit backing field is Nothing when no handler is attached, so the typed
            ' event-args object is created only when someone is listening.
            If (Not (Me.AcPromotionMemberGroupPlanAdhPromoDayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMemberGroupPlanAdhPromoDayRowChanged(Me, New AcPromotionMemberGroupPlanAdhPromoDayRowChangeEvent(CType(e.Row,AcPromotionMemberGroupPlanAdhPromoDayRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

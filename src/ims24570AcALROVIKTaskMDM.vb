' Defines a typed DataTable nested in the ims24570AcALROVIKTaskMDM DataSet, holding task records
' in fifteen typed columns keyed by a unique string ID. InitClass builds the columns, the primary
' key and the column limits when the table is constructed. InitVars re-reads the cached column
' fields by name when the columns come from somewhere else, such as deserialization or Clone.
' Every row is created through NewRowFromBuilder as an AcALROVIKTaskMRow, so the typed indexer,
' Find and the typed row events can cast rows safely. The four OnRow overrides run the base
' handler first and then raise the matching typed event, but only when it has subscribers.
Option Strict Off
Option Explicit On

Partial Public Class ims24570AcALROVIKTaskMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcALROVIKTaskMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcALROVIKTaskMRow)
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table, so the typed column properties
        ''' return it without a lookup by name. InitClass fills these fields when it creates the
        ''' columns, and InitVars fills them when the columns already exist.
        ''' </summary>
        Private columnAcALROVIKTaskMID As Global.System.Data.DataColumn
        
        Private columnAcALROVIKTaskMDesc As Global.System.Data.DataColumn
        
        Private columnTaskRemark As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds a Decimal column that InitClass makes required, so every added row must carry a
        ''' value here.
        ''' </summary>
        Private columnTaskSeq As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CreateDate and EditDate are Date columns that InitClass leaves nullable, unlike the
        ''' Stamp column below.
        ''' </summary>
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column that InitClass marks as not allowing DBNull.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The public constructor always builds the full schema. InitClass runs between
            ' BeginInit and EndInit, so the table is marked as initializing while its columns and
            ' key constraint are added.
            MyBase.New
            Me.TableName = "AcALROVIKTaskM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. When they match, this table keeps its own default for each of them.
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
        
        ''' <summary>
        ''' Each column property returns the cached field as it is, so it is Nothing if neither
        ''' InitClass nor InitVars has set it. Code that builds filters, sorts or bindings should
        ''' use these properties rather than column names written as strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcALROVIKTaskMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcALROVIKTaskMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcALROVIKTaskMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcALROVIKTaskMDesc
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaskSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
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
                ' Rows.Count also counts rows marked Deleted until AcceptChanges is called, so it
                ' can be higher than the number of live rows. Browsable(false) hides the property
                ' from designers and property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcALROVIKTaskMRow
            Get
                ' Index is zero-based over Rows, and an index out of range throws from the Rows
                ' indexer. The cast cannot fail, because every row of this table is created as an
                ' AcALROVIKTaskMRow.
                Return CType(Me.Rows(index),AcALROVIKTaskMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base
        ''' handling, and each one passes the row already cast to AcALROVIKTaskMRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcALROVIKTaskMRowChanging As AcALROVIKTaskMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcALROVIKTaskMRowChanged As AcALROVIKTaskMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcALROVIKTaskMRowDeleting As AcALROVIKTaskMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcALROVIKTaskMRowDeleted As AcALROVIKTaskMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcALROVIKTaskMRow(ByVal row As AcALROVIKTaskMRow)
            ' The row must have been created by this table, for example through
            ' NewAcALROVIKTaskMRow. Adding a row that belongs to another table throws
            ' ArgumentException, and adding one with a null ID, description, sequence or stamp
            ' throws NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcALROVIKTaskMRow( _
                    ByVal AcALROVIKTaskMID As String,  _
                    ByVal AcALROVIKTaskMDesc As String,  _
                    ByVal TaskRemark As String,  _
                    ByVal TaskSeq As Decimal,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcALROVIKTaskMRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always holds.
            Dim rowAcALROVIKTaskMRow As AcALROVIKTaskMRow = CType(Me.NewRow,AcALROVIKTaskMRow)
            ' The array positions must match the column order in InitClass, because ItemArray
            ' assigns by position. TaskSeq is index 3, CreateDate index 11 and Stamp index 14. If
            ' the columns are reordered without changing this array, values land in the wrong
            ' columns or fail their type conversion.
            Dim columnValuesArray() As Object = New Object() {AcALROVIKTaskMID, AcALROVIKTaskMDesc, TaskRemark, TaskSeq, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Assigning ItemArray checks each value against its column, so a string longer than
            ' that column's MaxLength throws ArgumentException here. For example, a 101-character
            ' ID fails against its limit of 100.
            rowAcALROVIKTaskMRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with the Add action, so subscribers
            ' to the typed events see the row before this function returns it.
            Me.Rows.Add(rowAcALROVIKTaskMRow)
            Return rowAcALROVIKTaskMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcALROVIKTaskMID(ByVal AcALROVIKTaskMID As String) As AcALROVIKTaskMRow
            ' Find searches on the PK_AcALROVIKTaskM primary key set in InitClass and returns
            ' Nothing when no row matches. The match follows CaseSensitive, which is false by
            ' default, so "t1" finds a row stored as "T1" unless case sensitivity is turned on.
            Return CType(Me.Rows.Find(New Object() {AcALROVIKTaskMID}),AcALROVIKTaskMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but the
            ' clone's cached column fields do not point at its copied columns. InitVars binds them
            ' by name to the clone's own columns, so its typed properties describe the clone.
            Dim cln As AcALROVIKTaskMDataTable = CType(MyBase.Clone,AcALROVIKTaskMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when Clone or Copy needs a new table, so the copies keep
            ' this typed class instead of a plain DataTable.
            Return New AcALROVIKTaskMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and a name that is not present gives Nothing without
            ' an error. These names must therefore stay identical to the ones used in InitClass.
            Me.columnAcALROVIKTaskMID = MyBase.Columns("AcALROVIKTaskMID")
            Me.columnAcALROVIKTaskMDesc = MyBase.Columns("AcALROVIKTaskMDesc")
            Me.columnTaskRemark = MyBase.Columns("TaskRemark")
            Me.columnTaskSeq = MyBase.Columns("TaskSeq")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added sets their ItemArray positions, which
            ' AddAcALROVIKTaskMRow relies on. The Nothing argument means the column holds stored
            ' values and is not computed from an expression. MappingType.Element writes each value
            ' as an XML element.
            Me.columnAcALROVIKTaskMID = New Global.System.Data.DataColumn("AcALROVIKTaskMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcALROVIKTaskMID)
            Me.columnAcALROVIKTaskMDesc = New Global.System.Data.DataColumn("AcALROVIKTaskMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcALROVIKTaskMDesc)
            Me.columnTaskRemark = New Global.System.Data.DataColumn("TaskRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskRemark)
            Me.columnTaskSeq = New Global.System.Data.DataColumn("TaskSeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskSeq)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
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
            ' The final True makes the ID column the table's primary key. FindByAcALROVIKTaskMID
            ' depends on that key, and adding a second row with an existing ID throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcALROVIKTaskM", New Global.System.Data.DataColumn() {Me.columnAcALROVIKTaskMID}, true))
            ' Setting Unique on the ID column matches the key constraint above and does not add a
            ' second one. Captions are the labels shown by bound controls, and MaxLength limits a
            ' string to 100 characters, so a longer value is refused when it is assigned.
            Me.columnAcALROVIKTaskMID.AllowDBNull = false
            Me.columnAcALROVIKTaskMID.Unique = true
            Me.columnAcALROVIKTaskMID.Caption = "Task ID"
            Me.columnAcALROVIKTaskMID.MaxLength = 100
            ' The description is required and holds at most 100 characters.
            Me.columnAcALROVIKTaskMDesc.AllowDBNull = false
            Me.columnAcALROVIKTaskMDesc.Caption = "Description"
            Me.columnAcALROVIKTaskMDesc.MaxLength = 100
            ' TaskRemark and DocumentNote get no MaxLength, so they keep the default of no length
            ' limit.
            Me.columnTaskRemark.Caption = "Task Remark"
            ' TaskSeq has no default value, so a row created with NewAcALROVIKTaskMRow needs a
            ' sequence before it can be added.
            Me.columnTaskSeq.AllowDBNull = false
            Me.columnTaskSeq.Caption = "Task Sequence"
            Me.columnDocumentRemark.Caption = "Document Remark"
            Me.columnDocumentRemark.MaxLength = 100
            ' The four extra remarks all allow DBNull and share the 100-character limit.
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Document Note"
            ' CreateBy and EditBy are limited to 20 characters, while their matching date columns
            ' stay nullable with no limit.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is the last required column. Together with the ID, description and sequence,
            ' it must be set before a new row is added.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcALROVIKTaskMRow() As AcALROVIKTaskMRow
            ' Returns a detached row with no values set. It joins the table only through
            ' AddAcALROVIKTaskMRow, and every required column must be filled first or the add
            ' throws.
            Return CType(Me.NewRow,AcALROVIKTaskMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates passes through here, which keeps each row an
            ' AcALROVIKTaskMRow.
            Return New AcALROVIKTaskMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class asks for this type when it needs the row type itself, for example
            ' when it creates arrays of rows, so those arrays hold AcALROVIKTaskMRow.
            Return GetType(AcALROVIKTaskMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so any handlers on the untyped RowChanged event see the
            ' change before those on the typed event. e.Action tells apart an add, a change, a
            ' commit or a rollback.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcALROVIKTaskMRowChangedEvent) Is Nothing) Then
                ' The cast holds because NewRowFromBuilder creates every row of this table as an
                ' AcALROVIKTaskMRow.
                RaiseEvent AcALROVIKTaskMRowChanged(Me, New AcALROVIKTaskMRowChangeEvent(CType(e.Row,AcALROVIKTaskMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' RowChanging is raised before the new values are committed to the row. An exception
            ' thrown by a handler propagates out of the edit or add that raised it.
            If (Not (Me.AcALROVIKTaskMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcALROVIKTaskMRowChanging(Me, New AcALROVIKTaskMRowChangeEvent(CType(e.Row,AcALROVIKTaskMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this event is raised the row is in the Deleted state, so handlers cannot
            ' read its current values. Reading them throws DeletedRowInaccessibleException,
            ' although the original values remain readable.
            If (Not (Me.AcALROVIKTaskMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcALROVIKTaskMRowDeleted(Me, New AcALROVIKTaskMRowChangeEvent(CType(e.Row,AcALROVIKTaskMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The row is still readable here, because deletion has not been applied yet. This is
            ' the last point at which a handler can see its current values.
            If (Not (Me.AcALROVIKTaskMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcALROVIKTaskMRowDeleting(Me, New AcALROVIKTaskMRowChangeEvent(CType(e.Row,AcALROVIKTaskMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcALROVIKTaskMRow(ByVal row As AcALROVIKTaskMRow)
            ' Rows.Remove deletes the row and accepts that change at once, so the row is not left
            ' in the Deleted state that an update would use to remove it from a data source. The
            ' row must belong to this table, and a row from another table throws
            ' ArgumentException.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

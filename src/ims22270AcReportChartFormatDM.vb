' Holds report chart format records in a typed ADO.NET DataSet with one table, where each row is
' keyed by a string ID and carries an object ID, control name, title, binary format, display
' sequence, system flag, audit fields and an integer stamp. The outer DataSet builds the table for
' new instances, rebuilds it from binary or XML serialized input, and registers its XML schema
' with schema sets. The table class defines the columns, the primary key and null rules, and
' raises typed row events. The row class exposes each column as a typed property, and the
' event-args class carries a row and its action to those events. The cached typed references to
' the table and its columns must be re-resolved through InitVars whenever the underlying table or
' columns are replaced, or accessors would use stale objects.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22270AcReportChartFormatDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims22270AcReportChartFormatDM
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle to the table in Tables. InitClass sets it for new instances, and InitVars sets
    ''' it after deserialization, cloning, XML reads or removals. It is Nothing when Tables holds no
    ''' table of that name.
    ''' </summary>
    Private tableAcReportChartFormat As AcReportChartFormatDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
    ''' serialized output carries the schema unless a caller switches it, and Clone copies it across
    ''' explicitly because the copy gets its own field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema inside BeginInit and EndInit, then subscribes SchemaChanged to both the
    ''' Tables and Relations collections. The handlers are attached only after InitClass has added
    ''' the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        ' One handler instance serves both collections, so removing either a table or a relation
        ' leads to the same rebinding in SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. Passing False to the base tells it not to build the schema
    ''' itself, so this constructor restores it from the serialized info along one of three paths:
    ''' binary format, schema included, or schema excluded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary format the base constructor has already restored the tables. Only the
        ' dataset's table field is rebound here; InitVars(False) leaves column binding to the
        ' table itself. Handlers are attached before the early return, because the code further
        ' down is skipped.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" key, and both branches below
        ' parse it from that string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With the schema included, the schema is first parsed into a plain DataSet so that its
        ' table can be wrapped in the typed class. The wrapping constructor copies only
        ' table-level settings. Merge with MissingSchemaAction.Add then brings the columns and
        ' constraints into the typed table, and InitVars binds the typed fields to them.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the serialized schema has no table of this name, nothing is wrapped and InitVars
            ' later leaves the typed field Nothing.
            If (Not (ds.Tables("AcReportChartFormat")) Is Nothing) Then
                MyBase.Tables.Add(New AcReportChartFormatDataTable(ds.Tables("AcReportChartFormat")))
            End If
            ' Dataset-level settings are copied from the parsed schema before the merge, so the
            ' merged content follows the serialized locale, case sensitivity and constraint
            ' setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' With the schema excluded, the schema string is read straight into this instance
            ' instead of going through a plain DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema is in place on both branches, and the
        ' SchemaChanged handlers are attached last.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so it reflects the last
    ''' InitClass or InitVars run and is Nothing if the table has been removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcReportChartFormat() As AcReportChartFormatDataTable
        Get
            Return Me.tableAcReportChartFormat
        End Get
    End Property

    ''' <summary>
    ''' The mode is kept in this class's own field. The deserialization constructor and
    ''' ReadXmlSerializable decide their path from the mode found in the input, not from this value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base collection only to change its designer serialization visibility to Hidden;
    ''' the same collection object is returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same as Tables: the base relation collection is returned unchanged and hidden from designer
    ''' serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Override the base DataSet calls when it needs this derived type's schema built again. It
    ''' runs the same InitClass as the public constructor but does not attach the SchemaChanged
    ''' handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema without rows. InitVars then rebinds the copy's typed fields
    ''' to the tables and columns in the copy's own collections, and the schema mode is carried over
    ''' by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims22270AcReportChartFormatDM = CType(MyBase.Clone,ims22270AcReportChartFormatDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designer serialization from writing the Tables collection; the schema
    ''' is rebuilt in code instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Returning False stops designer serialization from writing the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Read side of XML serialization. In IncludeSchema mode, Reset first clears existing tables
    ''' and data. ReadXml on a plain DataSet then reads both schema and data, after which the table
    ''' is wrapped, the settings copied and the contents merged, exactly as in the deserialization
    ''' constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcReportChartFormat")) Is Nothing) Then
                MyBase.Tables.Add(New AcReportChartFormatDataTable(ds.Tables("AcReportChartFormat")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Otherwise data is read into the current schema, and InitVars then rebinds the fields
            ' to whatever tables and columns the read left.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces the schema as an XmlSchema object by writing it to a memory stream with
    ''' WriteXmlSchema and parsing it back with XmlSchema.Read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because the writer leaves the position at the end; reading from
        ' there would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Full rebind: the dataset's table field and, through the table, all of its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False, only the table reference is re-resolved. With True, the table also
    ''' re-resolves its column fields. A missing table yields Nothing from the name lookup, and the
    ''' Nothing check then skips the column step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcReportChartFormat = CType(MyBase.Tables("AcReportChartFormat"),AcReportChartFormatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcReportChartFormat) Is Nothing) Then
                Me.tableAcReportChartFormat.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Schema for a new instance: dataset name, empty prefix, constraint enforcement on,
    ''' include-schema mode, and one freshly built table added to Tables. With EnforceConstraints
    ''' True, the table's primary key and null rules are checked as rows are added or changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22270AcReportChartFormatDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcReportChartFormat = New AcReportChartFormatDataTable()
        MyBase.Tables.Add(Me.tableAcReportChartFormat)
    End Sub

    ''' <summary>
    ''' Follows the ShouldSerialize naming convention for the AcReportChartFormat property; False
    ''' keeps designers from persisting the table through that property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcReportChartFormat() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Only removals trigger a rebind. After a table or relation is removed, InitVars re-resolves
    ''' the field, which becomes Nothing if the table itself was removed. The paths that add tables
    ''' call InitVars themselves.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the class. It returns a complex
    ''' type whose content is any element from the dataset's namespace. It also registers the
    ''' dataset's full schema in xs, unless a schema already registered under the same target
    ''' namespace serializes to exactly the same bytes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A temporary instance supplies both the namespace for the wildcard and the schema to
        ' register.
        Dim ds As ims22270AcReportChartFormatDM = New ims22270AcReportChartFormatDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas under the same target namespace are candidates. If the namespace is absent,
        ' the comparison is skipped and the schema is added below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is serialized once into s1. Each candidate is serialized into
                ' s2, which is truncated before every write so that leftovers from a longer
                ' earlier candidate don't remain.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, so a candidate of different serialized length is
                    ' passed over without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in lockstep and stops at the first unequal pair or at
                        ' the end of s1. With two 10-byte streams that differ in the first byte,
                        ' it stops with s1 at position 1, which is short of 10, so that candidate
                        ' is not a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The type is returned without
                        ' adding anything, which keeps the set free of a second copy of the same
                        ' schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every path, including the early
                ' Return from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no registered schema matched, so the dataset
        ' schema is added to the set.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the four typed row events. The sender is the table, and the arguments
    ''' carry the typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcReportChartFormatRowChangeEventHandler(ByVal sender As Object, ByVal e As AcReportChartFormatRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcReportChartFormatDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcReportChartFormatRow)

        ''' <summary>
        ''' Cached column references. InitClass assigns them when the table is built, and InitVars
        ''' reassigns them by name when the columns come from elsewhere, such as cloning, merging or
        ''' deserialization. The row properties read values through these fields.
        ''' </summary>
        Private columnAcReportChartFormatID As Global.System.Data.DataColumn

        Private columnAcObjectID As Global.System.Data.DataColumn

        Private columnControlName As Global.System.Data.DataColumn

        Private columnReportTitle As Global.System.Data.DataColumn

        Private columnReportFormat As Global.System.Data.DataColumn

        Private columnReportDisplaySeq As Global.System.Data.DataColumn

        Private columnIsSystem As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a table named AcReportChartFormat with its full column set, key and null rules
        ''' inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcReportChartFormat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Wrapping constructor used when a table read from serialized schema is turned into the
        ''' typed class. It copies table-level settings only, not columns or rows; those arrive
        ''' through the dataset's later Merge. The source table must belong to a DataSet, because
        ''' its DataSet properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's dataset, so values that matched there keep following the owning dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is the culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Serialization constructor for the table on its own. The base restores columns and rows,
        ''' and InitVars then binds the typed column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields. The row class indexes values through them, so
        ''' after a clone or deserialization they must refer to this table's own column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcReportChartFormatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcReportChartFormatID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcObjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcObjectID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControlNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReportTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportTitle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReportFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportFormat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReportDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDisplaySeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSystem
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

        ''' <summary>
        ''' Returns Rows.Count, which also counts rows marked deleted until their changes are
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row; NewRowFromBuilder makes
        ''' each row of this table that type, so the cast holds. An index outside the range raises
        ''' the collection's exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcReportChartFormatRow
            Get
                Return CType(Me.Rows(index),AcReportChartFormatRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging, raised from OnRowChanging after the base events have
        ''' run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcReportChartFormatRowChanging As AcReportChartFormatRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowChanged, raised from OnRowChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcReportChartFormatRowChanged As AcReportChartFormatRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised before a row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcReportChartFormatRowDeleting As AcReportChartFormatRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleted, raised after a row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcReportChartFormatRowDeleted As AcReportChartFormatRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewAcReportChartFormatRow on this table. The null and primary-key
        ''' checks run on add, so a row missing a required value or reusing an ID is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcReportChartFormatRow(ByVal row As AcReportChartFormatRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. ItemArray assigns values by position, so the array
        ''' order must match the column order in InitClass: the first value goes to
        ''' AcReportChartFormatID, the fifth (the byte array) to ReportFormat and the twelfth to
        ''' Stamp. Because CreateDate and EditDate are Date parameters, this overload cannot leave
        ''' them DBNull; for that, use NewAcReportChartFormatRow and the Set...Null methods. A
        ''' duplicate ID makes Rows.Add raise a constraint error and the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcReportChartFormatRow(ByVal AcReportChartFormatID As String, ByVal AcObjectID As String, ByVal ControlName As String, ByVal ReportTitle As String, ByVal ReportFormat() As Byte, ByVal ReportDisplaySeq As Decimal, ByVal IsSystem As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcReportChartFormatRow
            Dim rowAcReportChartFormatRow As AcReportChartFormatRow = CType(Me.NewRow,AcReportChartFormatRow)
            Dim columnValuesArray() As Object = New Object() {AcReportChartFormatID, AcObjectID, ControlName, ReportTitle, ReportFormat, ReportDisplaySeq, IsSystem, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcReportChartFormatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcReportChartFormatRow)
            Return rowAcReportChartFormatRow
        End Function

        ''' <summary>
        ''' Looks the row up by the primary key that InitClass declares on AcReportChartFormatID;
        ''' returns Nothing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcReportChartFormatID(ByVal AcReportChartFormatID As String) As AcReportChartFormatRow
            Return CType(Me.Rows.Find(New Object() {AcReportChartFormatID}),AcReportChartFormatRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the columns, and InitVars rebinds the copy's column fields to the
        ''' copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcReportChartFormatDataTable = CType(MyBase.Clone,AcReportChartFormatDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations that need a fresh table of the same type, such as Clone, create
        ''' this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcReportChartFormatDataTable()
        End Function

        ''' <summary>
        ''' Re-resolves each column by name. A column absent from Columns leaves its field Nothing,
        ''' so the names here must match those used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcReportChartFormatID = MyBase.Columns("AcReportChartFormatID")
            Me.columnAcObjectID = MyBase.Columns("AcObjectID")
            Me.columnControlName = MyBase.Columns("ControlName")
            Me.columnReportTitle = MyBase.Columns("ReportTitle")
            Me.columnReportFormat = MyBase.Columns("ReportFormat")
            Me.columnReportDisplaySeq = MyBase.Columns("ReportDisplaySeq")
            Me.columnIsSystem = MyBase.Columns("IsSystem")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub

        ''' <summary>
        ''' Defines the twelve columns, their types, the primary key and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in ItemArray order. Changing this order changes which position of
            ' AddAcReportChartFormatRow's array fills each column.
            Me.columnAcReportChartFormatID = New Global.System.Data.DataColumn("AcReportChartFormatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcReportChartFormatID)
            Me.columnAcObjectID = New Global.System.Data.DataColumn("AcObjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcObjectID)
            Me.columnControlName = New Global.System.Data.DataColumn("ControlName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlName)
            Me.columnReportTitle = New Global.System.Data.DataColumn("ReportTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportTitle)
            Me.columnReportFormat = New Global.System.Data.DataColumn("ReportFormat", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportFormat)
            Me.columnReportDisplaySeq = New Global.System.Data.DataColumn("ReportDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDisplaySeq)
            Me.columnIsSystem = New Global.System.Data.DataColumn("IsSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSystem)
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
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByAcReportChartFormatID and Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcReportChartFormat", New Global.System.Data.DataColumn() {Me.columnAcReportChartFormatID}, true))
            ' The ID is required, unique and at most 50 characters; a longer string is rejected
            ' when it is assigned.
            Me.columnAcReportChartFormatID.AllowDBNull = false
            Me.columnAcReportChartFormatID.Unique = true
            Me.columnAcReportChartFormatID.Caption = "Record ID"
            Me.columnAcReportChartFormatID.MaxLength = 50
            ' AcObjectID, ControlName, ReportTitle, ReportDisplaySeq, IsSystem and Stamp are
            ' required. ReportFormat, CreateBy, CreateDate, EditBy and EditDate keep the default
            ' of allowing DBNull, which is why the row class has Is...Null and Set...Null helpers
            ' only for those five.
            Me.columnAcObjectID.AllowDBNull = false
            Me.columnAcObjectID.Caption = "Object ID"
            Me.columnAcObjectID.MaxLength = 50
            Me.columnControlName.AllowDBNull = false
            Me.columnControlName.Caption = "Control Name"
            ' ControlName and ReportTitle allow up to 100 characters each.
            Me.columnControlName.MaxLength = 100
            Me.columnReportTitle.AllowDBNull = false
            Me.columnReportTitle.Caption = "Title"
            Me.columnReportTitle.MaxLength = 100
            Me.columnReportFormat.Caption = "Report Format"
            Me.columnReportDisplaySeq.AllowDBNull = false
            Me.columnReportDisplaySeq.Caption = "Seq"
            Me.columnIsSystem.AllowDBNull = false
            Me.columnIsSystem.Caption = "Is System"
            ' IsSystem holds at most one character.
            Me.columnIsSystem.MaxLength = 1
            ' CreateBy and EditBy allow up to 20 characters each.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' NewRow returns a detached typed row whose values are DBNull, since no column sets a
        ''' DefaultValue. It must be filled, including every required column, before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcReportChartFormatRow() As AcReportChartFormatRow
            Return CType(Me.NewRow,AcReportChartFormatRow)
        End Function

        ''' <summary>
        ''' Row factory behind NewRow and data loading, which makes every row of this table an
        ''' AcReportChartFormatRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcReportChartFormatRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use, for example when it builds arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcReportChartFormatRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The typed event is raised only when a handler is attached, which avoids building event
        ''' args otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcReportChartFormatRowChangedEvent) Is Nothing) Then
                RaiseEvent AcReportChartFormatRowChanged(Me, New AcReportChartFormatRowChangeEvent(CType(e.Row,AcReportChartFormatRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same order as OnRowChanged: untyped RowChanging first, then the typed event if a handler
        ''' is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcReportChartFormatRowChangingEvent) Is Nothing) Then
                RaiseEvent AcReportChartFormatRowChanging(Me, New AcReportChartFormatRowChangeEvent(CType(e.Row,AcReportChartFormatRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Untyped RowDeleted first, then the typed event carrying the deleted row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcReportChartFormatRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcReportChartFormatRowDeleted(Me, New AcReportChartFormatRowChangeEvent(CType(e.Row,AcReportChartFormatRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Untyped RowDeleting first, then the typed event while the row is still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcReportChartFormatRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcReportChartFormatRowDeleting(Me, New AcReportChartFormatRowChangeEvent(CType(e.Row,AcReportChartFormatRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table outright rather than marking it deleted, so
        ''' the removal is not kept as a pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcReportChartFormatRow(ByVal row As AcReportChartFormatRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table alone. The type's content is zero or more XML Schema
        ''' elements followed by one DiffGram element, both processed laxly. Fixed attributes record
        ''' the dataset namespace and the table type name. The dataset schema is registered in xs by
        ''' the same equal-bytes rule as in GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22270AcReportChartFormatDM = New ims22270AcReportChartFormatDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one DiffGram element is expected, since MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace value is fixed to the dataset's Namespace, which InitClass leaves at
            ' its default.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcReportChartFormatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as the dataset's provider: equal lengths first, then a lockstep
            ' byte comparison, and an early return without adding when a candidate matches.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched, so the dataset schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcReportChartFormatRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table reference cached at construction; each property reads and writes its column
        ''' through it.
        ''' </summary>
        Private tableAcReportChartFormat As AcReportChartFormatDataTable

        ''' <summary>
        ''' NewRowFromBuilder creates rows through this constructor, so the cast of Me.Table to the
        ''' typed table succeeds for rows made by that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcReportChartFormat = CType(Me.Table,AcReportChartFormatDataTable)
        End Sub

        ''' <summary>
        ''' Key property. Once the row is in the table, assigning an ID that another row already
        ''' uses violates the primary key and raises an error while constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcReportChartFormatID() As String
            Get
                Return CType(Me(Me.tableAcReportChartFormat.AcReportChartFormatIDColumn),String)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.AcReportChartFormatIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Required column; reading it while it still holds DBNull, as in a new row, fails on the
        ''' String cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcObjectID() As String
            Get
                Return CType(Me(Me.tableAcReportChartFormat.AcObjectIDColumn),String)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.AcObjectIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlName() As String
            Get
                Return CType(Me(Me.tableAcReportChartFormat.ControlNameColumn),String)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.ControlNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportTitle() As String
            Get
                Return CType(Me(Me.tableAcReportChartFormat.ReportTitleColumn),String)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.ReportTitleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For the nullable columns, the cast fails with InvalidCastException when the value is
        ''' DBNull, and the getter rethrows that as a StrongTypingException naming the column.
        ''' Callers should check IsReportFormatNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportFormat() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcReportChartFormat.ReportFormatColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportFormat' in table 'AcReportChartFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcReportChartFormat.ReportFormatColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Required column read without a catch, so a DBNull value, as in a fresh row before
        ''' assignment, surfaces as an InvalidCastException from the Decimal cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcReportChartFormat.ReportDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.ReportDisplaySeqColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' One-character flag; values longer than one character are rejected by the column's
        ''' MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSystem() As String
            Get
                Return CType(Me(Me.tableAcReportChartFormat.IsSystemColumn),String)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.IsSystemColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable audit column; check IsCreateByNull first, or a DBNull value raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcReportChartFormat.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcReportChartFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcReportChartFormat.CreateByColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable date; the getter cannot return a Date for DBNull, so it raises
        ''' StrongTypingException unless IsCreateDateNull is checked first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcReportChartFormat.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcReportChartFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcReportChartFormat.CreateDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable audit column, handled like CreateBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcReportChartFormat.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcReportChartFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcReportChartFormat.EditByColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable date, handled like CreateDate; use SetEditDateNull to clear it, since the Date
        ''' setter always stores a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcReportChartFormat.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcReportChartFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcReportChartFormat.EditDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Required integer read without a catch; a DBNull value raises InvalidCastException from
        ''' the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcReportChartFormat.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcReportChartFormat.StampColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Is...Null returns True when the column holds DBNull. Set...Null writes Convert.DBNull,
        ''' which the typed setters cannot do for the Date columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReportFormatNull() As Boolean
            Return Me.IsNull(Me.tableAcReportChartFormat.ReportFormatColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReportFormatNull()
            Me(Me.tableAcReportChartFormat.ReportFormatColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcReportChartFormat.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcReportChartFormat.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcReportChartFormat.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcReportChartFormat.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcReportChartFormat.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcReportChartFormat.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcReportChartFormat.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcReportChartFormat.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcReportChartFormatRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row the event concerns, passed through unchanged from the base event args after the
        ''' cast.
        ''' </summary>
        Private eventRow As AcReportChartFormatRow

        ''' <summary>
        ''' The base DataRowAction, such as Add, Change or Delete, copied as is.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's On... overrides, which cast the base event row to the typed row and
        ''' pass the action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcReportChartFormatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcReportChartFormatRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

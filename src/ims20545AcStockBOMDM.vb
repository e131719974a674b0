' Keeps bill-of-materials lines in memory. Each row of the single "AcStockBOM" table pairs a
' parent stock item and unit with a component item, unit and quantity, plus audit, cost, price,
' description and classification columns. The outer dataset creates and registers the typed table
' and caches it in a field. It rebuilds that table whenever an instance is restored from
' serialization info or read as XML, adding the typed table before any merge fills it. The nested
' table class defines the 38 columns, the key and the limits, and raises typed row events. Rows
' read each column through the table's cached column fields.
Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20545AcStockBOMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20545AcStockBOMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed table. InitClass sets it when the table is first created. InitVars re-reads it
    ''' from Tables by the name "AcStockBOM" after deserialization, XML reads, cloning, and any
    ''' table or relation removal. The AcStockBOM property returns it to callers unchanged.
    ''' </summary>
    Private tableAcStockBOM As AcStockBOMDataTable
    
    ''' <summary>
    ''' Defaults to IncludeSchema so serialized output carries its schema. That steers
    ''' deserialization into the branch that rebuilds typed tables.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Creates a ready-to-use instance with one empty typed table whose column fields are already
    ''' bound. The SchemaChanged handlers are subscribed only after InitClass, so the Add of the
    ''' table inside InitClass never reaches SchemaChanged. Later removals of a table or relation do
    ''' reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' With no arguments the base starts an empty DataSet. The typed table, its columns and its
        ' key all come from InitClass below.
        MyBase.New
        ' Schema setup runs inside BeginInit and EndInit, so the dataset is treated as
        ' initializing while InitClass builds the table.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so a table removal and a relation removal
        ' lead to the same refresh of tableAcStockBOM.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from a SerializationInfo along one of three paths. A binary payload
    ''' only re-reads the table field. A payload that carries its schema rebuilds a typed table from
    ''' that schema and merges into it. Any other payload reads the schema text straight into this
    ''' instance. Only the last two paths go on to read row data with GetSerializationData, and all
    ''' three end by wiring the same SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base DataSet constructor not to build the schema itself. This
        ' constructor rebuilds the schema below in one of two ways.
        MyBase.New(info, context, false)
        ' Binary payloads take this short path. The table field is looked up by name only, and the
        ' column fields are not rebound here (initTable False). Event handlers are still attached
        ' before returning.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' If no "AcStockBOM" table is present, tableAcStockBOM becomes Nothing and the
            ' AcStockBOM property returns Nothing.
            Me.InitVars(false)
            ' The handler wiring matches the public constructor, so removing the table from a
            ' binary-restored instance also refreshes the cached field.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The binary path ends here. It skips the schema text, the merge and
            ' GetSerializationData, which only the XML paths below use.
            Return
        End If
        ' The schema text travels in the serialization info under "XmlSchema". Both branches below
        ' read it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the tables are rebuilt from the shipped schema into typed instances.
        ' Otherwise the schema is read straight into this dataset.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' ds is a throwaway plain DataSet. It parses the shipped schema so its table list and
            ' dataset-level settings can be inspected without touching this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A malformed schema string makes ReadXmlSchema throw here, before any table has been
            ' added to this instance.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A shipped schema without an "AcStockBOM" table adds no typed table. Dataset settings
            ' are still copied and merged.
            If (Not (ds.Tables("AcStockBOM")) Is Nothing) Then
                ' The typed table is added empty first. The 365 constructor copies only
                ' table-level settings, not columns or rows. Merge below then fills this existing
                ' typed instance instead of adding a plain DataTable under the same name.
                MyBase.Tables.Add(New AcStockBOMDataTable(ds.Tables("AcStockBOM")))
            End If
            ' The dataset-level settings come from the schema-carrying copy and are applied before
            ' Merge. The merge then runs under the incoming locale, case rule and constraint
            ' setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False and MissingSchemaAction.Add, so the columns missing from
            ' the empty typed table are created from ds, and then the rows are copied.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after Merge. Before it the typed table had no columns, so the column fields
            ' would all be Nothing.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after the schema is in place, so the values land in existing
        ' columns.
        Me.GetSerializationData(info, context)
        ' The removal handler is attached last, after the rebuild above is finished.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Tables is reached through MyBase and Relations through Me. Both lead to the same base
        ' collections, since the Shadows properties below only forward to MyBase.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. Browsable False keeps it out of property grids. Because
    ''' ShouldSerializeAcStockBOM returns False, designers do not write out its content either,
    ''' despite the Content visibility setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockBOM() As AcStockBOMDataTable
        Get
            ' Can be Nothing when the "AcStockBOM" table was removed or was absent from a
            ' deserialized payload. Callers that reach for rows must allow for that.
            Return Me.tableAcStockBOM
        End Get
    End Property
    
    ''' <summary>
    ''' The value lives in _schemaSerializationMode and is not checked on set, so any enum value
    ''' assigned is stored. InitClass sets IncludeSchema, and Clone copies the value to the copy by
    ''' hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide Tables from designer serialization. It returns the same
            ' collection as the base.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Forwards to the base collection in the same way as Tables. No code in this class adds a
    ''' relation, so the collection holds only what callers or a merged schema put there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base class calls this to rebuild the typed table when it does not build the schema
        ' itself. It repeats the same steps as the public constructor.
        Me.BeginInit
        ' Unlike the public constructor, this path subscribes no SchemaChanged handlers. The
        ' deserializing constructor attaches them itself after its rebuild.
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema but not the data. This dataset's field still points at
        ' its own table, so the clone's fields must be rebound.
        Dim cln As ims20545AcStockBOMDM = CType(MyBase.Clone,ims20545AcStockBOMDM)
        ' Without this call the clone's AcStockBOM property would return Nothing. InitVars
        ' re-binds both the table and its column fields.
        cln.InitVars
        ' The mode is kept in a field of this class, so it is copied by hand. Otherwise the clone
        ' would fall back to the field's IncludeSchema default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing the Tables collection out as code. The
        ' table is always recreated by InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' No relations are defined, and designers should not serialize the Relations collection
        ' either.
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset from XML through the IXmlSerializable path. It follows the same
    ''' add-then-merge order as the deserializing constructor. The difference is that it takes
    ''' schema and data together from the reader, not a schema string plus separate serialization
    ''' data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is decided from the incoming XML, not from this instance's
        ' SchemaSerializationMode property. A payload written without its schema takes the Else
        ' branch even when this instance is set to IncludeSchema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this dataset before the incoming XML is read. Without it the old typed
            ' table and the new one would both be present.
            Me.Reset
            ' Throwaway plain DataSet. ReadXml below fills it with whatever schema and rows the
            ' XML carries, and it is not used after Merge.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The XML, including its inline schema, is read into a plain DataSet first. The typed
            ' table is then rebuilt from that copy.
            ds.ReadXml(reader)
            ' When the XML holds no AcStockBOM table, nothing typed is added and Merge brings in
            ' only the other tables. The InitVars call below then leaves tableAcStockBOM as
            ' Nothing.
            If (Not (ds.Tables("AcStockBOM")) Is Nothing) Then
                ' Same order as in the deserializing constructor. Register an empty
                ' AcStockBOMDataTable first so Merge adds columns and rows into it rather than
                ' creating an untyped table.
                MyBase.Tables.Add(New AcStockBOMDataTable(ds.Tables("AcStockBOM")))
            End If
            ' These settings are taken from the read copy before Merge, matching the deserializing
            ' constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns the empty typed table lacks. Without it
            ' the merged rows would have nowhere to go.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Column fields are bound only now that Merge has created the columns. Calling
            ' InitVars earlier would leave every column accessor returning Nothing.
            Me.InitVars
        Else
            ' Without a shipped schema, the XML is read into the typed table that already exists.
            ' InitVars then refreshes the field references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the current schema into an XmlSchema object by writing it to memory and parsing it
    ''' back. Both static schema providers call it on a freshly built instance, so what they
    ''' register is the schema InitClass defines and not a caller-modified one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' WriteXmlSchema writes the current typed schema into memory. Passing Nothing as the
        ' encoding means UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound so XmlSchema.Read starts at the first byte instead of at the end
        ' left by the writer.
        stream.Position = 0
        ' With no validation handler passed, a schema error surfaces as an exception from Read.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which rebinds the table field and then the table's column
    ''' fields. Clone, ReadXmlSerializable, SchemaChanged and the XML branch of the deserializing
    ''' constructor all use this form. Only the binary branch passes False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes tableAcStockBOM from Tables by name. CType throws InvalidCastException if a table
    ''' named AcStockBOM exists but is a plain DataTable rather than an AcStockBOMDataTable. Both
    ''' rebuild paths avoid that case by adding the typed shell before Merge could create the table
    ''' itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is found by name. A missing table yields Nothing rather than an error, and the
        ' Nothing check below keeps InitVars from being called on it.
        Me.tableAcStockBOM = CType(MyBase.Tables("AcStockBOM"),AcStockBOMDataTable)
        ' With initTable False only the table reference changes. The table's column fields keep
        ' whatever they held before this call.
        If (initTable = true) Then
            If (Not (Me.tableAcStockBOM) Is Nothing) Then
                Me.tableAcStockBOM.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset name, prefix, constraint rule and serialization mode, then creates the one
    ''' typed table. Its callers are the public constructor and InitializeDerivedDataSet, and both
    ''' call it between BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName becomes the XML root element name. It matches the XmlRoot attribute on the
        ' class, so renaming one without the other changes the XML shape.
        Me.DataSetName = "ims20545AcStockBOMDM"
        ' An empty prefix means the dataset's XML elements are written without a namespace prefix.
        Me.Prefix = ""
        ' With constraints enforced, the unique AcStockBOMID key and the non-null columns are
        ' checked on every add and edit, not only when data is saved.
        Me.EnforceConstraints = true
        ' IncludeSchema puts the schema into every serialized copy. Setting ExcludeSchema instead
        ' makes the receiver rely on a matching typed schema being already built.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table instance is created here and bound to the field before it is added. The field
        ' and the Tables collection then refer to the same object.
        Me.tableAcStockBOM = New AcStockBOMDataTable()
        MyBase.Tables.Add(Me.tableAcStockBOM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockBOM() As Boolean
        ' Keeps the designer from persisting the AcStockBOM property. Its content comes from
        ' InitClass, not from designer code.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals need handling. After a table or relation is removed the cached
        ' tableAcStockBOM could point at a detached table, so it is looked up again and may become
        ' Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the XmlSchemaProvider attribute on this class. XML serialization
    ''' calls it to learn the element shape. It adds the full dataset schema to xs unless an
    ''' identical one is already registered, and it returns a wrapper type that declares only a
    ''' sequence holding one wildcard.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A full typed dataset is built on each call just to obtain its schema, so this method is
        ' not cheap.
        Dim ds As ims20545AcStockBOMDM = New ims20545AcStockBOMDM()
        ' The wrapper type holds no column definitions. The real element and column declarations
        ' are in dsSchema, which reaches xs further down.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard accepts elements in this dataset's namespace, whatever InitClass left it
        ' as.
        any.Namespace = ds.Namespace
        ' The wildcard is the sequence's only item and keeps the default occurrence of one. The
        ' wrapper therefore accepts exactly one element from the dataset namespace, checked
        ' against whatever xs declares for that namespace.
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema comes from the fresh instance built above, so changes a caller made to some
        ' other instance never show up in it.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison only happens when xs already holds schemas for this target namespace.
        ' Otherwise dsSchema is added directly below. This keeps a second copy of the same schema
        ' out of the set when the method runs again against the same XmlSchemaSet.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 receives the new schema once. s2 is rewritten for every registered candidate and
            ' compared against s1.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is written before the loop, so its byte length stays fixed while each
                ' candidate is measured against it.
                dsSchema.Write(s1)
                ' xs.Schemas with a namespace argument returns every schema already registered
                ' under that namespace, which may be more than one. Each is tried in turn until
                ' one passes the comparison.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate schema. Truncating it first keeps trailing
                    ' bytes from a longer earlier candidate out of this comparison.
                    s2.SetLength(0)
                    ' Each candidate is written with the same Write call used for dsSchema, so
                    ' both sides of the comparison go through the same serializer.
                    schema.Write(s2)
                    ' Schemas that serialize to different byte lengths cannot be byte-identical,
                    ' so the byte walk only runs when the lengths agree.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because Write left each one positioned at its
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the first pair of bytes that differ, or when s1 runs
                        ' out. Each ReadByte advances both streams, so after a mismatch
                        ' s1.Position is already one byte past the differing byte. The check below
                        ' only tests where s1 stopped, not whether the last pair of bytes matched.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' If s1 was read to its end, the schema already in xs counts as this one.
                        ' The method then returns the wrapper type without adding dsSchema a
                        ' second time.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed in Finally, so the early Return on a match still releases
                ' them.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent, or when no registered schema matched byte for
        ' byte. Either way dsSchema is added and the wildcard type is returned.
        xs.Add(dsSchema)
        ' Both exits, the early one after a match and this one after registration, return the same
        ' wrapper type. Callers get the same shape whether or not xs changed.
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events of AcStockBOMDataTable. The sender passed is
    ''' the table itself, and the args carry the typed row together with the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcStockBOMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcStockBOMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcStockBOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockBOMRow)
        
        ''' <summary>
        ''' One row per parent item and component pairing. AcStockID and AcStockUOMID name the
        ''' parent; BOMAcStockID, BOMAcStockUOMID and BOMQuantity name the component line. Columns
        ''' are created in InitClass in the same order used for ItemArray.
        ''' </summary>
        Private columnAcStockBOMID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The column fields are listed in the order InitClass creates the columns and
        ''' AddAcStockBOMRow fills ItemArray. AcStockBOMID is position 0, AcCompanyID position 1,
        ''' and so on through AcStockUDGroup3Desc at position 37, which makes 38 columns in all.
        ''' </summary>
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnBOMAcStockID As Global.System.Data.DataColumn
        
        Private columnBOMAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnBOMQuantity As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 7 to 11 are the audit columns: CreateBy, CreateDate, EditBy, EditDate and
        ''' Stamp. The two dates are Date columns and Stamp is an Integer. Of the five, only Stamp
        ''' refuses DBNull.
        ''' </summary>
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 12 to 17 hold StockCost and StockPrice1 to StockPrice5. All six are Decimal
        ''' and all may be DBNull.
        ''' </summary>
        Private columnStockCost As Global.System.Data.DataColumn
        
        Private columnStockPrice1 As Global.System.Data.DataColumn
        
        Private columnStockPrice2 As Global.System.Data.DataColumn
        
        Private columnStockPrice3 As Global.System.Data.DataColumn
        
        Private columnStockPrice4 As Global.System.Data.DataColumn
        
        Private columnStockPrice5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 18 and 19 are the two free-text descriptions, each limited to 100 characters.
        ''' </summary>
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockDescription2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 20 to 27 hold eight optional classification IDs of up to 20 characters each.
        ''' In order they are brand, group, category, color, size and three user-defined groups.
        ''' </summary>
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockColorID As Global.System.Data.DataColumn
        
        Private columnAcStockSizeID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 28, the barcode, allows up to 40 characters.
        ''' </summary>
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Positions 29 to 37 hold nine optional description strings of up to 100 characters: one
        ''' for the unit, then one for each classification. Their order is unit, brand, category,
        ''' group, color, size, then the three user-defined groups. This differs from the ID
        ''' columns, where group comes before category, so code that walks both ranges by offset
        ''' does not line them up.
        ''' </summary>
        Private columnAcStockUOMDesc As Global.System.Data.DataColumn
        
        Private columnAcStockBrandDesc As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockColorDesc As Global.System.Data.DataColumn
        
        Private columnAcStockSizeDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with all columns, the key and the limits in place. The dataset's
        ''' InitClass and this class's CreateInstance both use this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "AcStockBOM" is the lookup key used by the dataset's InitVars and by both schema
            ' rebuild paths. Renaming it here alone would leave the typed field Nothing after a
            ' rebuild.
            Me.TableName = "AcStockBOM"
            ' BeginInit and EndInit bracket InitClass, so the table is marked as initializing
            ' while its columns and key constraint are added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates an empty typed shell that takes its name and table-level settings from another
        ''' table. In this file only the two schema rebuild paths call it. Each passes a table from
        ''' a scratch DataSet that Merge later copies columns and rows from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is taken from the source table so that Merge later pairs the scratch table
            ' with this instance instead of adding a second table.
            Me.TableName = table.TableName
            ' Table settings are copied only where they differ from the owning dataset. A table
            ' that matched the dataset stays on the dataset's values. Here table.DataSet must not
            ' be Nothing.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two distinct CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied. Columns, constraints and rows are not;
            ' callers fill them afterwards, for example with Merge.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied so the shell reserves the same initial row capacity as the
            ' source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialization info. InitVars then binds
            ' the typed column fields to those columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property below returns its cached field. A field is Nothing if InitVars
        ''' ran on a table lacking that column name, and the row property that uses it then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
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
        Public ReadOnly Property BOMAcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOMAcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOMQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMQuantity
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The row count includes rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockBOMRow
            Get
                ' An index outside 0 to Count - 1 throws. A Deleted row can be returned here, but
                ' reading its current values fails.
                Return CType(Me.Rows(index),AcStockBOMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events. The On... overrides near the end of this class raise each one right
        ''' after the base handler, with e.Row cast to AcStockBOMRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockBOMRowChanging As AcStockBOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockBOMRowChanged As AcStockBOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockBOMRowDeleting As AcStockBOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockBOMRowDeleted As AcStockBOMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockBOMRow(ByVal row As AcStockBOMRow)
            ' The row must come from NewAcStockBOMRow on this table. A row already in a table, or
            ' made by another table, is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Every column needs an argument. The Decimal,
        ''' Date and Integer parameters cannot carry DBNull, so a row added this way always has
        ''' StockCost, the five prices and both dates set. Passing 0 for StockCost stores a real 0,
        ''' not an empty cost. To leave such columns DBNull, use NewAcStockBOMRow and leave them
        ''' unassigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockBOMRow(ByVal AcStockBOMID As String, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal BOMAcStockID As String, ByVal BOMAcStockUOMID As String, ByVal BOMQuantity As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal StockCost As Decimal, ByVal StockPrice1 As Decimal, ByVal StockPrice2 As Decimal, ByVal StockPrice3 As Decimal, ByVal StockPrice4 As Decimal, ByVal StockPrice5 As Decimal, ByVal StockDescription1 As String, ByVal StockDescription2 As String, ByVal AcStockBrandID As String, ByVal AcStockGroupID As String, ByVal AcStockCategoryID As String, ByVal AcStockColorID As String, ByVal AcStockSizeID As String, ByVal AcStockUDGroup1ID As String, ByVal AcStockUDGroup2ID As String, ByVal AcStockUDGroup3ID As String, ByVal StockBarcode As String, ByVal AcStockUOMDesc As String, ByVal AcStockBrandDesc As String, ByVal AcStockCategoryDesc As String, ByVal AcStockGroupDesc As String, ByVal AcStockColorDesc As String, ByVal AcStockSizeDesc As String, ByVal AcStockUDGroup1Desc As String, ByVal AcStockUDGroup2Desc As String, ByVal AcStockUDGroup3Desc As String) As AcStockBOMRow
            ' The row stays detached until Rows.Add below. If the ItemArray assignment throws, the
            ' table is left unchanged.
            Dim rowAcStockBOMRow As AcStockBOMRow = CType(Me.NewRow,AcStockBOMRow)
            ' ItemArray assigns by position. The order here must stay identical to the column
            ' order in InitClass, or values land in the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {AcStockBOMID, AcCompanyID, AcStockID, AcStockUOMID, BOMAcStockID, BOMAcStockUOMID, BOMQuantity, CreateBy, CreateDate, EditBy, EditDate, Stamp, StockCost, StockPrice1, StockPrice2, StockPrice3, StockPrice4, StockPrice5, StockDescription1, StockDescription2, AcStockBrandID, AcStockGroupID, AcStockCategoryID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockBarcode, AcStockUOMDesc, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc}
            ' Assigning ItemArray converts each value to its column's type, so a type mismatch
            ' fails here, before the row is added.
            rowAcStockBOMRow.ItemArray = columnValuesArray
            ' Adding the row checks the key and the non-null rules. A duplicate AcStockBOMID or a
            ' missing required value throws, and the row is not added.
            Me.Rows.Add(rowAcStockBOMRow)
            Return rowAcStockBOMRow
        End Function
        
        ''' <summary>
        ''' Key values are compared under the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockBOMID(ByVal AcStockBOMID As String) As AcStockBOMRow
            ' Returns Nothing when no row has this ID. The lookup relies on the primary key set in
            ' InitClass.
            Return CType(Me.Rows.Find(New Object() {AcStockBOMID}),AcStockBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone shares no column objects with this table, so the clone's column
            ' fields must be rebound below.
            Dim cln As AcStockBOMDataTable = CType(MyBase.Clone,AcStockBOMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this to make a new AcStockBOMDataTable, so their results
            ' can be cast to the typed table.
            Return New AcStockBOMDataTable()
        End Function
        
        ''' <summary>
        ''' Called from the table's deserializing constructor, from Clone, and from the dataset's
        ''' InitVars(True). It only looks columns up and never creates one, so it must run after the
        ''' columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are bound by name. A missing column leaves its field Nothing, and the
            ' matching row accessor then fails.
            Me.columnAcStockBOMID = MyBase.Columns("AcStockBOMID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnBOMAcStockID = MyBase.Columns("BOMAcStockID")
            Me.columnBOMAcStockUOMID = MyBase.Columns("BOMAcStockUOMID")
            Me.columnBOMQuantity = MyBase.Columns("BOMQuantity")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnStockCost = MyBase.Columns("StockCost")
            Me.columnStockPrice1 = MyBase.Columns("StockPrice1")
            Me.columnStockPrice2 = MyBase.Columns("StockPrice2")
            Me.columnStockPrice3 = MyBase.Columns("StockPrice3")
            Me.columnStockPrice4 = MyBase.Columns("StockPrice4")
            Me.columnStockPrice5 = MyBase.Columns("StockPrice5")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnStockDescription2 = MyBase.Columns("StockDescription2")
            Me.columnAcStockBrandID = MyBase.Columns("AcStockBrandID")
            Me.columnAcStockGroupID = MyBase.Columns("AcStockGroupID")
            Me.columnAcStockCategoryID = MyBase.Columns("AcStockCategoryID")
            Me.columnAcStockColorID = MyBase.Columns("AcStockColorID")
            Me.columnAcStockSizeID = MyBase.Columns("AcStockSizeID")
            Me.columnAcStockUDGroup1ID = MyBase.Columns("AcStockUDGroup1ID")
            Me.columnAcStockUDGroup2ID = MyBase.Columns("AcStockUDGroup2ID")
            Me.columnAcStockUDGroup3ID = MyBase.Columns("AcStockUDGroup3ID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnAcStockUOMDesc = MyBase.Columns("AcStockUOMDesc")
            Me.columnAcStockBrandDesc = MyBase.Columns("AcStockBrandDesc")
            Me.columnAcStockCategoryDesc = MyBase.Columns("AcStockCategoryDesc")
            Me.columnAcStockGroupDesc = MyBase.Columns("AcStockGroupDesc")
            Me.columnAcStockColorDesc = MyBase.Columns("AcStockColorDesc")
            Me.columnAcStockSizeDesc = MyBase.Columns("AcStockSizeDesc")
            Me.columnAcStockUDGroup1Desc = MyBase.Columns("AcStockUDGroup1Desc")
            Me.columnAcStockUDGroup2Desc = MyBase.Columns("AcStockUDGroup2Desc")
            Me.columnAcStockUDGroup3Desc = MyBase.Columns("AcStockUDGroup3Desc")
        End Sub
        
        ''' <summary>
        ''' Defines the whole shape in one pass. First come the 38 columns in ItemArray order, then
        ''' the primary key constraint, then the null, length and caption rules for each column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column a child element of its row element in XML,
            ' rather than an attribute. The Nothing argument means no expression, so every column
            ' stores its own values instead of computing them.
            Me.columnAcStockBOMID = New Global.System.Data.DataColumn("AcStockBOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBOMID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnBOMAcStockID = New Global.System.Data.DataColumn("BOMAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMAcStockID)
            Me.columnBOMAcStockUOMID = New Global.System.Data.DataColumn("BOMAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMAcStockUOMID)
            ' BOMQuantity is Decimal, so a fractional quantity such as 0.25 is stored exactly
            ' rather than as a binary floating-point approximation.
            Me.columnBOMQuantity = New Global.System.Data.DataColumn("BOMQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMQuantity)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are Date columns. The row getters return them as Date, and
            ' DBNull in either makes the getter throw, so test IsCreateDateNull or IsEditDateNull
            ' first.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnStockCost = New Global.System.Data.DataColumn("StockCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCost)
            Me.columnStockPrice1 = New Global.System.Data.DataColumn("StockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice1)
            Me.columnStockPrice2 = New Global.System.Data.DataColumn("StockPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice2)
            Me.columnStockPrice3 = New Global.System.Data.DataColumn("StockPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice3)
            Me.columnStockPrice4 = New Global.System.Data.DataColumn("StockPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice4)
            Me.columnStockPrice5 = New Global.System.Data.DataColumn("StockPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice5)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockDescription2 = New Global.System.Data.DataColumn("StockDescription2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription2)
            Me.columnAcStockBrandID = New Global.System.Data.DataColumn("AcStockBrandID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandID)
            Me.columnAcStockGroupID = New Global.System.Data.DataColumn("AcStockGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupID)
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
            Me.columnAcStockColorID = New Global.System.Data.DataColumn("AcStockColorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorID)
            Me.columnAcStockSizeID = New Global.System.Data.DataColumn("AcStockSizeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeID)
            Me.columnAcStockUDGroup1ID = New Global.System.Data.DataColumn("AcStockUDGroup1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1ID)
            Me.columnAcStockUDGroup2ID = New Global.System.Data.DataColumn("AcStockUDGroup2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2ID)
            Me.columnAcStockUDGroup3ID = New Global.System.Data.DataColumn("AcStockUDGroup3ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3ID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnAcStockUOMDesc = New Global.System.Data.DataColumn("AcStockUOMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDesc)
            Me.columnAcStockBrandDesc = New Global.System.Data.DataColumn("AcStockBrandDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandDesc)
            Me.columnAcStockCategoryDesc = New Global.System.Data.DataColumn("AcStockCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryDesc)
            Me.columnAcStockGroupDesc = New Global.System.Data.DataColumn("AcStockGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupDesc)
            Me.columnAcStockColorDesc = New Global.System.Data.DataColumn("AcStockColorDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorDesc)
            Me.columnAcStockSizeDesc = New Global.System.Data.DataColumn("AcStockSizeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeDesc)
            Me.columnAcStockUDGroup1Desc = New Global.System.Data.DataColumn("AcStockUDGroup1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1Desc)
            Me.columnAcStockUDGroup2Desc = New Global.System.Data.DataColumn("AcStockUDGroup2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2Desc)
            Me.columnAcStockUDGroup3Desc = New Global.System.Data.DataColumn("AcStockUDGroup3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3Desc)
            ' The third argument True makes AcStockBOMID the primary key. FindByAcStockBOMID
            ' depends on that, and a duplicate ID throws a ConstraintException when the row is
            ' added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockBOM", New Global.System.Data.DataColumn() {Me.columnAcStockBOMID}, true))
            ' The key may never be DBNull. A new row must get an ID before it is added.
            Me.columnAcStockBOMID.AllowDBNull = false
            ' Unique restates the single-column uniqueness that the key constraint above already
            ' gives AcStockBOMID.
            Me.columnAcStockBOMID.Unique = true
            ' Captions are display text, such as grid headers. InitVars and the row properties
            ' look columns up by ColumnName, so changing a caption affects nothing else here.
            Me.columnAcStockBOMID.Caption = "Record ID"
            ' With MaxLength 40, assigning a longer string throws an ArgumentException. The same
            ' rule applies to every MaxLength below: 20 for company, unit and classification IDs,
            ' 100 for descriptions.
            Me.columnAcStockBOMID.MaxLength = 40
            ' Company, parent item and unit, component item and unit, and quantity are all
            ' required. Adding a row with any of them DBNull fails.
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Parent Stock ID"
            ' AcStockID and BOMAcStockID share the key's 40-character limit, while both unit IDs
            ' are capped at 20. A 25-character unit ID therefore fails where a 25-character item
            ' ID passes.
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Parent UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnBOMAcStockID.AllowDBNull = false
            Me.columnBOMAcStockID.Caption = "Stock ID"
            Me.columnBOMAcStockID.MaxLength = 40
            Me.columnBOMAcStockUOMID.AllowDBNull = false
            Me.columnBOMAcStockUOMID.Caption = "UOM ID"
            Me.columnBOMAcStockUOMID.MaxLength = 20
            Me.columnBOMQuantity.AllowDBNull = false
            ' Quantity has no range check. Zero and negative values are accepted, and only DBNull
            ' is refused.
            Me.columnBOMQuantity.Caption = "Quantity"
            ' CreateBy and EditBy are length-limited but may be DBNull. Read them through
            ' IsCreateByNull and IsEditByNull first.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required while the other audit fields are optional, so a row cannot be
            ' added until Stamp is set.
            Me.columnStamp.AllowDBNull = false
            ' Cost, prices and descriptive fields are optional. Their getters throw
            ' StrongTypingException on DBNull.
            Me.columnStockCost.Caption = "Cost"
            ' The price columns get captions but no other rule, so any Decimal, negative values
            ' included, or DBNull is accepted.
            Me.columnStockPrice1.Caption = "Price 1"
            Me.columnStockPrice2.Caption = "Price 2"
            Me.columnStockPrice3.Caption = "Price 3"
            Me.columnStockPrice4.Caption = "Price 4"
            Me.columnStockPrice5.Caption = "Price 5"
            ' An unset description stays DBNull. An empty string is a real value and reads back as
            ' an empty string, not as null.
            Me.columnStockDescription1.Caption = "Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockDescription2.Caption = "Description 2"
            Me.columnStockDescription2.MaxLength = 100
            Me.columnAcStockBrandID.Caption = "Brand ID"
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockGroupID.Caption = "Group ID"
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockCategoryID.Caption = "Category ID"
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockColorID.Caption = "Color ID"
            Me.columnAcStockColorID.MaxLength = 20
            Me.columnAcStockSizeID.Caption = "Size ID"
            Me.columnAcStockSizeID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.Caption = "UDGroup 1 ID"
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.Caption = "UDGroup 2 ID"
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.Caption = "UDGroup 3 ID"
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            ' The barcode limit of 40 is twice the limit of the classification IDs above.
            Me.columnStockBarcode.Caption = "Barcode"
            Me.columnStockBarcode.MaxLength = 40
            ' The *Desc columns from here on are plain optional text. Nothing in this table links
            ' an ID to its description, so the two can hold unrelated values.
            Me.columnAcStockUOMDesc.Caption = "UOM Description"
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockBrandDesc.Caption = "Brand Description"
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.Caption = "Category Description"
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.Caption = "Group Description"
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockColorDesc.Caption = "Color Description"
            Me.columnAcStockColorDesc.MaxLength = 100
            Me.columnAcStockSizeDesc.Caption = "Size Description"
            Me.columnAcStockSizeDesc.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.Caption = "UDGroup 1 Description"
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.Caption = "UDGroup 2 Description"
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.Caption = "UDGroup 3 Description"
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row created through NewRowFromBuilder. No column here has a default
        ''' value, so every column starts as DBNull and the required ones must be set before the row
        ''' is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockBOMRow() As AcStockBOMRow
            Return CType(Me.NewRow,AcStockBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an AcStockBOMRow. That keeps the casts in
            ' NewAcStockBOMRow and in the indexer valid.
            Return New AcStockBOMRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports AcStockBOMRow as the row type, matching what NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the same row and
            ' action.
            MyBase.OnRowChanged(e)
            RaiseEvent AcStockBOMRowChanged(Me, New AcStockBOMRowChangeEvent(CType(e.Row,AcStockBOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers of the typed Changing event run after the base Changing logic. An exception
            ' they throw still cancels the change.
            MyBase.OnRowChanging(e)
            RaiseEvent AcStockBOMRowChanging(Me, New AcStockBOMRowChangeEvent(CType(e.Row,AcStockBOMRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs, a row that was Unchanged or Modified is marked Deleted. Reading
        ''' its current values in a handler throws, so read its original values instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcStockBOMRowDeleted(Me, New AcStockBOMRowChangeEvent(CType(e.Row,AcStockBOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is cast to the typed row before the typed Deleting event is raised.
            MyBase.OnRowDeleting(e)
            RaiseEvent AcStockBOMRowDeleting(Me, New AcStockBOMRowChangeEvent(CType(e.Row,AcStockBOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockBOMRow(ByVal row As AcStockBOMRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' delete is left to send to the database.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider used when the table is serialized by itself. The returned type allows an
        ''' optional inline XML Schema, then one diffgram element holding the row data, plus two
        ''' fixed attributes. The full dataset schema is added to xs unless an identical one is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dataset is constructed on each call only to read its namespace and its
            ' schema.
            Dim ds As ims20545AcStockBOMDM = New ims20545AcStockBOMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits an inline XML Schema ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 lets the table XML arrive with no inline schema at all.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only where a declaration is known and
            ' skips the rest without error.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' any1 is the first item of the sequence, and the diffgram wildcard is added after it.
            ' An inline schema, when present, must therefore come before the data.
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram namespace carries row data together with row states.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element is
            ' expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes are attached to the wrapper type, so they describe the table's outer
            ' element rather than the elements inside the sequence.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means the attribute, if present, must equal this dataset's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed table type name ties the serialized element to AcStockBOMDataTable on the
            ' receiving side.
            attribute2.FixedValue = "AcStockBOMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' As in the dataset-level provider, the schema comes from a fresh dataset, never from
            ' the table instance being serialized.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same guard as the dataset-level method. Only look for an identical registered schema
            ' when xs already has something in this target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema is serialized once into s1 before any candidate is looked at.
                    dsSchema.Write(s1)
                    ' Only schemas already registered under dsSchema's target namespace are
                    ' candidates.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a previous, longer
                        ' candidate out of the length and byte checks.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' This length test is a cheap filter. Only same-length candidates go on to
                        ' the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            ' Rewinding is needed because both Write calls left their streams at
                            ' the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Same byte-by-byte walk as in the dataset-level schema method. It
                            ' stops at the first differing pair or at the end of s1. The position
                            ' check below reads only where s1 ended up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1 ended at its length, the registered schema counts as
                            ' identical. The wrapper type is returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally runs after a match, after no match, and when Write throws, so both
                    ' streams are closed in every case.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so the full dataset schema is registered. The
            ' returned type still refers to it only through the wildcard and the fixed attributes.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcStockBOMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each row keeps the table it was created in and reads every column through that table's
        ''' typed column fields.
        ''' </summary>
        Private tableAcStockBOM As AcStockBOMDataTable
        
        ''' <summary>
        ''' In this file a row is built only by NewRowFromBuilder, so Me.Table is always an
        ''' AcStockBOMDataTable and the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table reference is taken once, when the row is built, and is not refreshed
            ' later.
            Me.tableAcStockBOM = CType(Me.Table,AcStockBOMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBOMID() As String
            Get
                ' Required columns have no DBNull guard. Reading one on a new row before it is
                ' assigned throws a plain InvalidCastException rather than a
                ' StrongTypingException.
                Return CType(Me(Me.tableAcStockBOM.AcStockBOMIDColumn),String)
            End Get
            Set
                ' Setters write through the row indexer, so the column's type and MaxLength rules
                ' apply at once. A 41-character AcStockBOMID is refused here rather than when the
                ' row is added.
                Me(Me.tableAcStockBOM.AcStockBOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockBOM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockBOM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                ' AcStockID names the parent item and BOMAcStockID the component. No code in this
                ' class compares the two values.
                Return CType(Me(Me.tableAcStockBOM.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockBOM.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOMAcStockID() As String
            Get
                Return CType(Me(Me.tableAcStockBOM.BOMAcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockBOM.BOMAcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOMAcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockBOM.BOMAcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockBOM.BOMAcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOMQuantity() As Decimal
            Get
                ' BOMQuantity is DBNull on a new row until set, and reading it before then throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcStockBOM.BOMQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockBOM.BOMQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' A DBNull in an optional column makes this cast fail. The catch turns that
                    ' into a StrongTypingException that names the column, so check IsCreateByNull
                    ' first.
                    Return CType(Me(Me.tableAcStockBOM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Only InvalidCastException is rewrapped. Other failures, such as reading a
                    ' row already marked Deleted, pass through unchanged, so a
                    ' StrongTypingException from these getters points to a DBNull value.
                    Return CType(Me(Me.tableAcStockBOM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date parameter cannot carry DBNull, so clearing this column takes
                ' SetCreateDateNull instead.
                Me(Me.tableAcStockBOM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp has the same rule. Reading it before assignment throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcStockBOM.StampColumn),Integer)
            End Get
            Set
                ' Any Integer is accepted, negatives included. Nothing in this class changes Stamp
                ' on its own.
                Me(Me.tableAcStockBOM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCost() As Decimal
            Get
                Try 
                    ' Optional decimals do not read as zero when empty. They throw, so callers
                    ' decide what a missing cost means.
                    Return CType(Me(Me.tableAcStockBOM.StockCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCost' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice1() As Decimal
            Get
                Try 
                    ' The five price getters share one pattern. A DBNull in any of them raises a
                    ' StrongTypingException naming that column, for example 'StockPrice3' for the
                    ' third price.
                    Return CType(Me(Me.tableAcStockBOM.StockPrice1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockPrice1' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.StockPrice2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockPrice2' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.StockPrice3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockPrice3' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.StockPrice4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockPrice4' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.StockPrice5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockPrice5' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    ' Descriptions are strings, but a DBNull still throws here instead of
                    ' returning Nothing. An empty string comes back as an empty string.
                    Return CType(Me(Me.tableAcStockBOM.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                Try 
                    ' The classification ID getters throw the same way when unset, so test
                    ' IsAcStockBrandIDNull and its siblings before reading.
                    Return CType(Me(Me.tableAcStockBOM.AcStockBrandIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockSizeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockUDGroup1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockUDGroup2IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2ID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUDGroup2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockUDGroup3IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3ID' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUDGroup3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Try 
                    ' The *Desc getters follow the same DBNull rule as the ID getters above.
                    Return CType(Me(Me.tableAcStockBOM.AcStockUOMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDesc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockBrandDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandDesc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockCategoryDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupDesc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockColorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorDesc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockBOM.AcStockUDGroup3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'AcStockBOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockBOM.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null test below calls DataRow.IsNull on the cached column. It reflects the
        ''' value as it stands now, including a SetXNull or an assignment that has not yet been
        ''' accepted. Required columns such as AcStockBOMID have no such test, but the row's own
        ''' IsNull works on their column if needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' DBNull is allowed here because CreateBy accepts it. Only the optional columns get
            ' SetXNull helpers.
            Me(Me.tableAcStockBOM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull counts as a change like any other assignment, so an attached row that was
        ''' Unchanged becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcStockBOM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcStockBOM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcStockBOM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell an unset cost from a real 0, which the StockCost getter cannot
        ''' express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCostNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCostNull()
            Me(Me.tableAcStockBOM.StockCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockPrice1Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockPrice1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockPrice1Null()
            Me(Me.tableAcStockBOM.StockPrice1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockPrice2Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockPrice2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockPrice2Null()
            Me(Me.tableAcStockBOM.StockPrice2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockPrice3Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockPrice3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockPrice3Null()
            Me(Me.tableAcStockBOM.StockPrice3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockPrice4Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockPrice4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockPrice4Null()
            Me(Me.tableAcStockBOM.StockPrice4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockPrice5Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockPrice5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockPrice5Null()
            Me(Me.tableAcStockBOM.StockPrice5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription1Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockDescription1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription1Null()
            Me(Me.tableAcStockBOM.StockDescription1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription2Null() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockDescription2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription2Null()
            Me(Me.tableAcStockBOM.StockDescription2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockBrandIDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockBrandIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockBrandIDNull()
            Me(Me.tableAcStockBOM.AcStockBrandIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockGroupIDNull()
            Me(Me.tableAcStockBOM.AcStockGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockCategoryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockCategoryIDNull()
            Me(Me.tableAcStockBOM.AcStockCategoryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockColorIDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockColorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockColorIDNull()
            Me(Me.tableAcStockBOM.AcStockColorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockSizeIDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockSizeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockSizeIDNull()
            Me(Me.tableAcStockBOM.AcStockSizeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup1IDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUDGroup1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1IDNull()
            Me(Me.tableAcStockBOM.AcStockUDGroup1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2IDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUDGroup2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2IDNull()
            Me(Me.tableAcStockBOM.AcStockUDGroup2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3IDNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUDGroup3IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3IDNull()
            Me(Me.tableAcStockBOM.AcStockUDGroup3IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.StockBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockBarcodeNull()
            Me(Me.tableAcStockBOM.StockBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUOMDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMDescNull()
            Me(Me.tableAcStockBOM.AcStockUOMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockBrandDescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockBrandDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockBrandDescNull()
            Me(Me.tableAcStockBOM.AcStockBrandDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockCategoryDescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockCategoryDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockCategoryDescNull()
            Me(Me.tableAcStockBOM.AcStockCategoryDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockGroupDescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockGroupDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockGroupDescNull()
            Me(Me.tableAcStockBOM.AcStockGroupDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockColorDescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockColorDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockColorDescNull()
            Me(Me.tableAcStockBOM.AcStockColorDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockSizeDescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockSizeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockSizeDescNull()
            Me(Me.tableAcStockBOM.AcStockSizeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup1DescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUDGroup1DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1DescNull()
            Me(Me.tableAcStockBOM.AcStockUDGroup1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2DescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUDGroup2DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2DescNull()
            Me(Me.tableAcStockBOM.AcStockUDGroup2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3DescNull() As Boolean
            Return Me.IsNull(Me.tableAcStockBOM.AcStockUDGroup3DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3DescNull()
            Me(Me.tableAcStockBOM.AcStockUDGroup3DescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcStockBOMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The event args hold the typed row and the action that raised the event, so handlers need
        ''' no cast.
        ''' </summary>
        Private eventRow As AcStockBOMRow
        
        ''' <summary>
        ''' The DataRowAction handed over by the table's On... override: for example Add for a newly
        ''' added row, Change for an edit, and Delete for both the Deleting and the Deleted event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcStockBOMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is stored as given; a handler sees the live row, not a snapshot of it.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcStockBOMRow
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

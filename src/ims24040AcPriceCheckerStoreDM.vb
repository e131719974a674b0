' Keeps rows keyed by a string store ID in memory as a typed DataSet holding one table,
' AcPriceCheckerStore, whose eighteen columns, primary key, lengths, null rules and defaults are
' laid out by the table's InitClass. The outer class creates and owns that table, and keeps its
' tableAcPriceCheckerStore field pointing at whatever table of that name is in Tables. It also
' rebuilds the whole structure from binary or XML during deserialization. The table class gives
' typed column accessors, row creation, lookup by store ID and typed row events, and each row
' reads and writes its values through the column fields its table bound. InitVars must run
' whenever the table or its columns come from outside, because every typed accessor goes through
' those cached fields.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims24040AcPriceCheckerStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims24040AcPriceCheckerStoreDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it on construction and InitVars re-reads
    ''' it by name, so it is Nothing whenever Tables holds no table called AcPriceCheckerStore.
    ''' </summary>
    Private tableAcPriceCheckerStore As AcPriceCheckerStoreDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it onto the new instance explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the empty dataset. InitClass runs between BeginInit and EndInit, so the name,
    ''' settings and table are applied as one initialization. The change handlers are attached only
    ''' after the table exists, so they see only later changes to the Tables and Relations
    ''' collections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset during runtime serialization. The False passed to the base constructor
    ''' leaves building the schema to this constructor, which picks one of two paths depending on
    ''' how the data was written.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary form: the base has already restored the tables, and the typed table's own
        ' serialization constructor has bound its column fields. Only the dataset's table field is
        ' re-read here, which is why InitVars(False) skips the column rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML form: the schema arrives as a string stored under the XmlSchema key, and how it is
        ' applied depends on whether the stream carried the full schema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a scratch DataSet, so the plain
        ' table found there can be replaced by the typed class before its columns and the dataset
        ' settings are copied across.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The Friend constructor copies only the table's name and a few settings and creates
            ' no columns. The Merge below adds the columns from the scratch table into this typed
            ' table, which has the same name.
            If (Not (ds.Tables("AcPriceCheckerStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcPriceCheckerStoreDataTable(ds.Tables("AcPriceCheckerStore")))
            End If
            ' Dataset-level settings are taken from the incoming schema rather than from
            ' InitClass, so a stream written with a different namespace, locale or case rule keeps
            ' those values.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the scratch table's columns and
            ' constraints into the typed table. InitVars must come after the merge, because before
            ' it the column fields would be bound to columns that do not exist yet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the stored schema string is read straight into this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because GetSerializationData fills
        ' the tables that now exist.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so only changes made after the object is fully rebuilt reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so once the table is removed
    ''' from Tables this property yields Nothing rather than throwing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPriceCheckerStore() As AcPriceCheckerStoreDataTable
        Get
            Return Me.tableAcPriceCheckerStore
        End Get
    End Property
    
    ''' <summary>
    ''' Keeps the mode in this class's own field. With IncludeSchema, the deserialization
    ''' constructor and ReadXmlSerializable take the path that reads the full schema from the stream
    ''' and rebuilds the typed table from it.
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
    
    ''' <summary>
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' collection, so tables added or removed through it still fire the handlers attached in the
    ''' constructors.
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
    ''' Same as Tables, for the relation collection. This dataset defines no relations of its own.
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
    ''' Base hook that builds the typed layout on an instance. It reruns InitClass inside BeginInit
    ''' and EndInit, which creates and adds a fresh AcPriceCheckerStore table. Adding would fail on
    ''' the duplicate name if Tables already held a table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the structure without rows. InitVars re-reads the table field from the clone's own
    ''' Tables, so the field refers to the clone's table. The serialization mode is held in a
    ''' private field, so it is copied across explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims24040AcPriceCheckerStoreDM = CType(MyBase.Clone,ims24040AcPriceCheckerStoreDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from writing out the Tables collection, because InitClass
    ''' rebuilds the layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this dataset from an XmlReader during XML serialization.
    ''' DetermineSchemaSerializationMode inspects the reader to choose between rebuilding from an
    ''' included schema and reading into the existing layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current table. The Remove notification it raises runs SchemaChanged,
            ' which leaves tableAcPriceCheckerStore as Nothing until the InitVars below binds it
            ' again.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the constructor's schema-only load, ReadXml reads schema and data together
            ' into the scratch set. The Merge below therefore brings rows as well as columns into
            ' the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcPriceCheckerStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcPriceCheckerStoreDataTable(ds.Tables("AcPriceCheckerStore")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the XML is read against the typed layout already
            ' present, and the fields are then rebound in case the read changed the table set.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's XSD as an XmlSchema object by writing the schema to memory and
    ''' parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start, because the writer leaves the stream at its end and XmlSchema.Read
        ' would otherwise find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default rebind, used after the schema may have changed. It refreshes the dataset's table
    ''' field and then the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. If no table of that name exists, the field becomes Nothing;
        ' if one exists that is not of the typed class, the cast throws.
        Me.tableAcPriceCheckerStore = CType(MyBase.Tables("AcPriceCheckerStore"),AcPriceCheckerStoreDataTable)
        ' Column rebinding is skipped when initTable is False, as in the binary deserialization
        ' path, where the table has already bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableAcPriceCheckerStore) Is Nothing) Then
                Me.tableAcPriceCheckerStore.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset name, an empty prefix, constraint enforcement and the IncludeSchema mode,
    ''' then creates the one typed table and adds it to Tables. With EnforceConstraints True, the
    ''' table's primary key and not-null rules are checked as rows are added or changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims24040AcPriceCheckerStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcPriceCheckerStore = New AcPriceCheckerStoreDataTable()
        MyBase.Tables.Add(Me.tableAcPriceCheckerStore)
    End Sub
    
    ''' <summary>
    ''' Returning False stops the designer from persisting the table property's contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPriceCheckerStore() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handler shared by the Tables and Relations collections. Only removals trigger a rebind, so a
    ''' removed AcPriceCheckerStore table leaves the field as Nothing instead of pointing at a
    ''' detached table. Additions are not tracked, so a table added later is reached only after
    ''' InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It describes the dataset's
    ''' XML as a sequence holding any element from the dataset's namespace. It also registers the
    ''' full dataset schema in the caller's schema set unless an identical copy is already present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The method is Shared, so a throwaway instance supplies both the namespace used in the
        ' wildcard and the schema to register.
        Dim ds As ims24040AcPriceCheckerStoreDM = New ims24040AcPriceCheckerStoreDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The set may already hold one or more schemas for the same target namespace. Each is
        ' serialized and compared byte by byte with this dataset's schema, so an identical copy is
        ' not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Enumerates only the schemas registered under this dataset's target namespace. s1
                ' already holds the dataset schema written once, outside the loop.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so its length and content
                    ' reflect only the current schema.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter, and bytes are compared only
                    ' for candidates of equal length. For example, if this schema serializes to
                    ' 1,200 bytes and a candidate also to 1,200, both streams are rewound and read
                    ' in step. When every byte matches, s1 reaches position 1,200, equal to its
                    ' length, and the wrapper type is returned without adding anything.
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
                ' Both memory streams are closed whether the method returns early on a match or
                ' falls through to the Add below.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no equal schema was found, including when the namespace was not in the set
        ' at all. The dataset schema is added, and the same wrapper type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events. Handlers receive the table as sender, and the row
    ''' and action wrapped in AcPriceCheckerStoreRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPriceCheckerStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPriceCheckerStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcPriceCheckerStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPriceCheckerStoreRow)
        
        ''' <summary>
        ''' Column fields, one for each of the eighteen columns. InitClass fills them when the table
        ''' is built from scratch, and InitVars fills them when columns come from a merge, a clone
        ''' or deserialization. Every typed accessor on the rows reads through them.
        ''' </summary>
        Private columnAcPriceCheckerStoreID As Global.System.Data.DataColumn
        
        Private columnAcPriceCheckerStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnPOSAddress As Global.System.Data.DataColumn
        
        Private columnPOSLongitude As Global.System.Data.DataColumn
        
        Private columnPOSLatitude As Global.System.Data.DataColumn
        
        Private columnPriceCheckerMode As Global.System.Data.DataColumn
        
        Private columnPriceCheckerURL As Global.System.Data.DataColumn
        
        Private columnIsEnableDistanceControl As Global.System.Data.DataColumn
        
        Private columnDistanceLimit As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table from scratch. The name is set before InitClass because the dataset's
        ''' InitVars and both XML read paths look the table up by the name AcPriceCheckerStore.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPriceCheckerStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used when an untyped table read from XML is swapped for the typed class. It copies the
        ''' name, prefix and minimum capacity. Case sensitivity, locale and namespace are copied
        ''' only where they differ from the source dataset's values, so values the source inherited
        ''' stay inherited here. The source table must belong to a DataSet, because that dataset's
        ''' settings are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, so two culture objects for the
            ' same culture count as equal and are not copied.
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
        ''' Serialization constructor. The base restores the columns from the stream, and InitVars
        ''' then binds the fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the fields bound by InitClass or InitVars. A field is Nothing if
        ''' InitVars ran against a table that lacks that column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPriceCheckerStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPriceCheckerStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPriceCheckerStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPriceCheckerStoreDesc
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
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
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
        Public ReadOnly Property POSAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSLongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSLongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSLatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCheckerModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCheckerMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCheckerURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCheckerURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableDistanceControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableDistanceControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistanceLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistanceLimit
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
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Number of entries in Rows. This includes rows marked Deleted whose deletion has not yet
        ''' been accepted.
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
        ''' Typed indexer over Rows by position, where valid indexes run from 0 to Count minus 1.
        ''' The cast holds for rows this table creates, because NewRowFromBuilder makes them of the
        ''' typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPriceCheckerStoreRow
            Get
                Return CType(Me.Rows(index),AcPriceCheckerStoreRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. The On overrides below raise them after the matching base notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPriceCheckerStoreRowChanging As AcPriceCheckerStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPriceCheckerStoreRowChanged As AcPriceCheckerStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPriceCheckerStoreRowDeleting As AcPriceCheckerStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPriceCheckerStoreRowDeleted As AcPriceCheckerStoreRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewAcPriceCheckerStoreRow. The add throws if a not-null column still
        ''' lacks a value, if the store ID duplicates an existing one, or if the row already belongs
        ''' to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPriceCheckerStoreRow(ByVal row As AcPriceCheckerStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are placed by position through
        ''' ItemArray, so their order must match the column order in InitClass. For example, the
        ''' seventh argument, POSLongitude, lands in the seventh column. Because CreateDate and
        ''' EditDate are taken as Date values, this overload cannot leave them null; use
        ''' NewAcPriceCheckerStoreRow with SetCreateDateNull for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPriceCheckerStoreRow( _
                    ByVal AcPriceCheckerStoreID As String,  _
                    ByVal AcPriceCheckerStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal IsActive As String,  _
                    ByVal POSAddress As String,  _
                    ByVal POSLongitude As Decimal,  _
                    ByVal POSLatitude As Decimal,  _
                    ByVal PriceCheckerMode As String,  _
                    ByVal PriceCheckerURL As String,  _
                    ByVal IsEnableDistanceControl As String,  _
                    ByVal DistanceLimit As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcLocationDesc As String) As AcPriceCheckerStoreRow
            Dim rowAcPriceCheckerStoreRow As AcPriceCheckerStoreRow = CType(Me.NewRow,AcPriceCheckerStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcPriceCheckerStoreID, AcPriceCheckerStoreDesc, AcCompanyID, AcLocationID, IsActive, POSAddress, POSLongitude, POSLatitude, PriceCheckerMode, PriceCheckerURL, IsEnableDistanceControl, DistanceLimit, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc}
            rowAcPriceCheckerStoreRow.ItemArray = columnValuesArray
            ' Rows.Add runs the constraint checks. On a duplicate or missing store ID it throws,
            ' and the row, though already created and filled, is not added.
            Me.Rows.Add(rowAcPriceCheckerStoreRow)
            Return rowAcPriceCheckerStoreRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key set by the PK_AcPriceCheckerStore constraint, and
        ''' returns Nothing when no row has that ID. Comparison follows the table's CaseSensitive
        ''' setting, which is False unless changed, so "ab" and "AB" would find the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPriceCheckerStoreID(ByVal AcPriceCheckerStoreID As String) As AcPriceCheckerStoreRow
            Return CType(Me.Rows.Find(New Object() {AcPriceCheckerStoreID}),AcPriceCheckerStoreRow)
        End Function
        
        ''' <summary>
        ''' Copies the structure without rows. The base clone builds the copy through
        ''' CreateInstance, and InitVars then binds the new table's fields to its own copied
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPriceCheckerStoreDataTable = CType(MyBase.Clone,AcPriceCheckerStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so that copies are of this typed class instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPriceCheckerStoreDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name after columns were supplied from outside, such as by a
        ''' merge, a clone or deserialization. A missing name leaves that field Nothing, and the row
        ''' property for that column would then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPriceCheckerStoreID = MyBase.Columns("AcPriceCheckerStoreID")
            Me.columnAcPriceCheckerStoreDesc = MyBase.Columns("AcPriceCheckerStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnPOSAddress = MyBase.Columns("POSAddress")
            Me.columnPOSLongitude = MyBase.Columns("POSLongitude")
            Me.columnPOSLatitude = MyBase.Columns("POSLatitude")
            Me.columnPriceCheckerMode = MyBase.Columns("PriceCheckerMode")
            Me.columnPriceCheckerURL = MyBase.Columns("PriceCheckerURL")
            Me.columnIsEnableDistanceControl = MyBase.Columns("IsEnableDistanceControl")
            Me.columnDistanceLimit = MyBase.Columns("DistanceLimit")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
        End Sub
        
        ''' <summary>
        ''' Creates the eighteen columns in the fixed order that the long AddAcPriceCheckerStoreRow
        ''' overload relies on through ItemArray. It then sets the key, null, length, caption and
        ''' default rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPriceCheckerStoreID = New Global.System.Data.DataColumn("AcPriceCheckerStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPriceCheckerStoreID)
            Me.columnAcPriceCheckerStoreDesc = New Global.System.Data.DataColumn("AcPriceCheckerStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPriceCheckerStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnPOSAddress = New Global.System.Data.DataColumn("POSAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSAddress)
            Me.columnPOSLongitude = New Global.System.Data.DataColumn("POSLongitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSLongitude)
            Me.columnPOSLatitude = New Global.System.Data.DataColumn("POSLatitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSLatitude)
            Me.columnPriceCheckerMode = New Global.System.Data.DataColumn("PriceCheckerMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCheckerMode)
            Me.columnPriceCheckerURL = New Global.System.Data.DataColumn("PriceCheckerURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCheckerURL)
            Me.columnIsEnableDistanceControl = New Global.System.Data.DataColumn("IsEnableDistanceControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableDistanceControl)
            Me.columnDistanceLimit = New Global.System.Data.DataColumn("DistanceLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistanceLimit)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            ' Unique constraint flagged as the primary key on the store ID column. Rows.Find and
            ' FindByAcPriceCheckerStoreID search through it, and with EnforceConstraints True a
            ' second row with the same ID is rejected when added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPriceCheckerStore", New Global.System.Data.DataColumn() {Me.columnAcPriceCheckerStoreID}, true))
            Me.columnAcPriceCheckerStoreID.AllowDBNull = false
            Me.columnAcPriceCheckerStoreID.Unique = true
            Me.columnAcPriceCheckerStoreID.Caption = "Store ID"
            ' MaxLength limits the String columns it is set on. For example, a 20-character store
            ' ID is accepted, while a 21-character one is rejected on assignment.
            Me.columnAcPriceCheckerStoreID.MaxLength = 20
            Me.columnAcPriceCheckerStoreDesc.AllowDBNull = false
            Me.columnAcPriceCheckerStoreDesc.Caption = "Description"
            Me.columnAcPriceCheckerStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            ' Not-null columns without a DefaultValue, such as this one, must be given a value
            ' before the row is added.
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            ' POSAddress has no AllowDBNull setting, so it keeps the default of True and may hold
            ' DBNull. Its row getter guards for that case.
            Me.columnPOSAddress.Caption = "Location Address"
            Me.columnPOSLongitude.AllowDBNull = false
            Me.columnPOSLongitude.Caption = "Location Longitude"
            Me.columnPOSLatitude.AllowDBNull = false
            Me.columnPOSLatitude.Caption = "Location Latitude"
            ' PriceCheckerMode, IsEnableDistanceControl and DistanceLimit are not null but carry
            ' the defaults "QR", "Y" and 1. NewRow fills these in, so a new row passes their null
            ' checks without the caller setting them.
            Me.columnPriceCheckerMode.AllowDBNull = false
            Me.columnPriceCheckerMode.Caption = "Price Checker Mode"
            Me.columnPriceCheckerMode.DefaultValue = CType("QR",String)
            Me.columnPriceCheckerMode.MaxLength = 20
            Me.columnPriceCheckerURL.Caption = "Price Checker URL"
            Me.columnIsEnableDistanceControl.AllowDBNull = false
            Me.columnIsEnableDistanceControl.Caption = "Is Enable Distance Control"
            Me.columnIsEnableDistanceControl.DefaultValue = CType("Y",String)
            Me.columnIsEnableDistanceControl.MaxLength = 1
            Me.columnDistanceLimit.AllowDBNull = false
            Me.columnDistanceLimit.Caption = "Distance Limit"
            Me.columnDistanceLimit.DefaultValue = CType(1,Decimal)
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required and has no default, so every row needs an integer before it is
            ' added.
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the defaults filled in; it is not in Rows until it is added.
        ''' For example, a new row already holds DistanceLimit 1, but its store ID, description,
        ''' company and location IDs, IsActive, coordinates, Stamp and location description are
        ''' DBNull. Reading those through their properties throws until they are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPriceCheckerStoreRow() As AcPriceCheckerStoreRow
            Return CType(Me.NewRow,AcPriceCheckerStoreRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow, so each row this table creates is the typed row class. The casts in
        ''' Item, FindByAcPriceCheckerStoreID and the event overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPriceCheckerStoreRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPriceCheckerStoreRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before the
        ''' typed event. The Nothing check skips building the event argument when no typed handler
        ''' is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPriceCheckerStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPriceCheckerStoreRowChanged(Me, New AcPriceCheckerStoreRowChangeEvent(CType(e.Row,AcPriceCheckerStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, for the notification raised before a change takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPriceCheckerStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPriceCheckerStoreRowChanging(Me, New AcPriceCheckerStoreRowChangeEvent(CType(e.Row,AcPriceCheckerStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, for the notification raised after a row is deleted. By then
        ''' the row's current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPriceCheckerStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPriceCheckerStoreRowDeleted(Me, New AcPriceCheckerStoreRowChangeEvent(CType(e.Row,AcPriceCheckerStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, for the notification raised before a delete takes effect,
        ''' while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPriceCheckerStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPriceCheckerStoreRowDeleting(Me, New AcPriceCheckerStoreRowChangeEvent(CType(e.Row,AcPriceCheckerStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright rather than only marking it Deleted, so no pending
        ''' delete remains in the table's change tracking. Calling the row's Delete instead keeps
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPriceCheckerStoreRow(ByVal row As AcPriceCheckerStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table's XML type. It builds a sequence of an optional,
        ''' repeatable element from the XML Schema namespace, followed by one required element from
        ''' the diffgram namespace, both validated laxly. Setting MaxOccurs to Decimal.MaxValue
        ''' marks the first element as unbounded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24040AcPriceCheckerStoreDM = New ims24040AcPriceCheckerStoreDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes on the type carry the dataset's namespace and the class name
            ' AcPriceCheckerStoreDataTable.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPriceCheckerStoreDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Registers the dataset schema with the same byte comparison as GetTypedDataSetSchema.
            ' The schema is added to xs unless an equal one for that namespace is already present.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPriceCheckerStoreRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, cast once at construction. The properties read their column objects
        ''' from it rather than looking columns up by name.
        ''' </summary>
        Private tableAcPriceCheckerStore As AcPriceCheckerStoreDataTable
        
        ''' <summary>
        ''' Rows are built through the table's NewRowFromBuilder, where Me.Table is already the
        ''' typed table, so the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPriceCheckerStore = CType(Me.Table,AcPriceCheckerStoreDataTable)
        End Sub
        
        ''' <summary>
        ''' Properties for not-null columns cast the stored value directly. Reading one that still
        ''' holds DBNull, as on a fresh row before it is filled, throws InvalidCastException.
        ''' Setters go through the row indexer, so type conversion, MaxLength and constraint checks
        ''' apply and the change events fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPriceCheckerStoreID() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.AcPriceCheckerStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.AcPriceCheckerStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPriceCheckerStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.AcPriceCheckerStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.AcPriceCheckerStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a column that may hold DBNull, a DBNull value makes the cast fail with
        ''' InvalidCastException, which is rethrown as StrongTypingException naming the column.
        ''' Calling IsPOSAddressNull first avoids the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPriceCheckerStore.POSAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSAddress' in table 'AcPriceCheckerStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.POSAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Longitude and latitude are Decimal columns with no default. They must be assigned before
        ''' the row is added, and reading them earlier throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSLongitude() As Decimal
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.POSLongitudeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.POSLongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSLatitude() As Decimal
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.POSLatitudeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.POSLatitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new row holds the default "QR" here until it is changed. The value is limited to 20
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCheckerMode() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.PriceCheckerModeColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.PriceCheckerModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' May hold DBNull; IsPriceCheckerURLNull tests for it and SetPriceCheckerURLNull clears
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCheckerURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPriceCheckerStore.PriceCheckerURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCheckerURL' in table 'AcPriceCheckerStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.PriceCheckerURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new row holds the default "Y" here, and the column accepts one character at most.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableDistanceControl() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.IsEnableDistanceControlColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.IsEnableDistanceControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new row holds the default 1 here, stored as Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistanceLimit() As Decimal
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.DistanceLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.DistanceLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPriceCheckerStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPriceCheckerStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a DBNull value cannot be returned and surfaces as
        ''' StrongTypingException instead. IsCreateDateNull tells the two cases apart before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPriceCheckerStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPriceCheckerStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPriceCheckerStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPriceCheckerStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPriceCheckerStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPriceCheckerStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no default. It must be set before the row is added, or the add fails the
        ''' not-null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required and limited to 100 characters, with no default, so it must be set before the
        ''' row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcPriceCheckerStore.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPriceCheckerStore.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null tests and setters exist only for the six columns that allow DBNull: POSAddress,
        ''' PriceCheckerURL, CreateBy, CreateDate, EditBy and EditDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPOSAddressNull() As Boolean
            Return Me.IsNull(Me.tableAcPriceCheckerStore.POSAddressColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull through the indexer, which raises the row change events like any other
        ''' assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPOSAddressNull()
            Me(Me.tableAcPriceCheckerStore.POSAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceCheckerURLNull() As Boolean
            Return Me.IsNull(Me.tableAcPriceCheckerStore.PriceCheckerURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceCheckerURLNull()
            Me(Me.tableAcPriceCheckerStore.PriceCheckerURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPriceCheckerStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPriceCheckerStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPriceCheckerStore.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' The only way to clear a Date column, since the Date property cannot be given DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPriceCheckerStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPriceCheckerStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPriceCheckerStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPriceCheckerStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPriceCheckerStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPriceCheckerStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action captured when the event is raised. The class exposes them only through
        ''' read-only properties.
        ''' </summary>
        Private eventRow As AcPriceCheckerStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Called by the table's On overrides with the typed row cast from the base event's row and
        ''' the base event's action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPriceCheckerStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected row. For the deleted notification it is the same row object, whose current
        ''' values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPriceCheckerStoreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction passed through from the base event, such as Add, Change or Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

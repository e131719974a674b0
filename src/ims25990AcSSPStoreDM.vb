' Holds two in-memory tables, one of store connection settings keyed by AcSSPStoreID and one of
' folder tag entries keyed by AcSSPFolderTagID, and gives each typed columns, constraints,
' defaults and typed row properties. Construction runs InitClass inside BeginInit/EndInit to build
' both tables. Each table's InitVars then caches column references, and the row properties read
' through those references. Deserialization, XML reading and Clone rebuild or copy the tables and
' must call InitVars afterwards so the cached table and column fields point at the live objects;
' SchemaChanged repeats that rebinding whenever a table or relation is removed. Each table
' re-raises its row changes as typed events after the base events, and the shared schema methods
' register this set's XSD in an XmlSchemaSet unless a byte comparison against schemas already held
' for the same namespace returns early.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25990AcSSPStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25990AcSSPStoreDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the AcSSPStore table inside Tables, returned by the AcSSPStore property.
    ''' InitVars resets it by a name lookup, so it becomes Nothing when the table is removed or when
    ''' loaded XML does not contain a table of that name.
    ''' </summary>
    Private tableAcSSPStore As AcSSPStoreDataTable
    
    ''' <summary>
    ''' Same role for AcSSPFolderTag. A reference left stale after a schema change would let callers
    ''' edit a table that is no longer in this set, which is why SchemaChanged and every load path
    ''' rebind it.
    ''' </summary>
    Private tableAcSSPFolderTag As AcSSPFolderTagDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema, so
    ''' serialized output carries the schema unless a caller switches modes. Clone copies it
    ''' explicitly because the field is private to this class.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set. InitClass creates both tables and their columns inside
    ''' BeginInit/EndInit, so the setup is applied as one initialization. The same SchemaChanged
    ''' handler is then attached to both the table collection and the relation collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached after InitClass, so the two Add calls made there never reach
        ' SchemaChanged; from here on, any removal from either collection triggers a rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the set during runtime deserialization. The base call passes False so the base
    ''' constructor does not build the schema itself. This constructor then takes either the binary
    ''' path or the XML-schema path, and attaches SchemaChanged at the end of both.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary format: the base has already restored the tables, so only the two table fields
        ' are rebound. InitVars(False) skips each table's own InitVars because the tables'
        ' serialization constructor already runs it.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema travels as a string under the key XmlSchema;
        ' SerializationInfo.GetValue throws if that entry is missing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a throwaway DataSet first. Its known
        ' tables are then wrapped in the typed classes, the set-level settings are copied, and the
        ' rest is merged in. Any other mode applies the schema text to this instance directly,
        ' without the typed wrapping step.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Only tables whose names match are wrapped. A schema without AcSSPStore leaves that
            ' table out, so after InitVars the AcSSPStore property returns Nothing.
            If (Not (ds.Tables("AcSSPStore")) Is Nothing) Then
                ' The wrapping constructor copies the table name and table-level settings but no
                ' columns; the columns arrive through the Merge call below.
                MyBase.Tables.Add(New AcSSPStoreDataTable(ds.Tables("AcSSPStore")))
            End If
            If (Not (ds.Tables("AcSSPFolderTag")) Is Nothing) Then
                MyBase.Tables.Add(New AcSSPFolderTagDataTable(ds.Tables("AcSSPFolderTag")))
            End If
            ' The name, prefix, namespace, locale, case sensitivity and constraint flag are copied
            ' before Merge, so they are already in place when the merged columns and rows arrive.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns, and any tables not wrapped
            ' above, that this instance lacks. With preserveChanges False, incoming values replace
            ' existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars also runs each table's InitVars. That is required here
            ' because the wrapped tables received their columns from Merge after they were
            ' constructed.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from the serialization entries only after the schema exists, because
        ' rows need their columns already in place.
        Me.GetSerializationData(info, context)
        ' Attached on the XML path as well, so later removals keep the typed fields in step no
        ' matter how the set was restored.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table. This can be Nothing after a load or a removal that dropped
    ''' the table, so code that reads rows after ReadXml or a merge should check for that.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSSPStore() As AcSSPStoreDataTable
        Get
            Return Me.tableAcSSPStore
        End Get
    End Property
    
    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells a designer to persist the table's contents
    ''' rather than assign the property, which has no setter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSSPFolderTag() As AcSSPFolderTagDataTable
        Get
            Return Me.tableAcSSPFolderTag
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a plain field. The value chosen here is what Clone copies
    ''' and what the serialization paths consult when deciding whether to embed the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    ''' The collection is the base one, hidden from designer serialization. Adding or removing
    ''' tables through it raises CollectionChanged and so drives SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' InitClass adds no DataRelation, so nothing here ties an AcSSPFolderTag row's AcSSPStoreID to
    ''' an AcSSPStore row. A tag can therefore name a store ID that has no matching store row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Called back by the base DataSet when it needs a derived instance to set up its own schema.
    ''' It repeats the constructor's InitClass step but does not attach the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the structure, without rows, through the base Clone. It then rebinds the copy's typed
    ''' fields so that the copy's AcSSPStore and AcSSPFolderTag properties return its own tables
    ''' rather than Nothing or this set's tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25990AcSSPStoreDM = CType(MyBase.Clone,ims25990AcSSPStoreDM)
        cln.InitVars
        ' The mode lives in a private field. Without this line, cloning a set switched to
        ' ExcludeSchema would give a copy that reports IncludeSchema from its field initializer.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the Tables collection; both tables are
    ''' recreated by InitClass whenever an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise not persisted by designers; InitClass defines none for them to
    ''' restore.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this set from XML when it is deserialized through IXmlSerializable. If the XML carries
    ''' its own schema, the current schema is discarded and rebuilt from the document in the same
    ''' way as the serialization constructor. Otherwise the data is read into the existing typed
    ''' tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the tables built by InitClass so the incoming schema can replace them.
            ' The typed table fields cannot be relied on again until InitVars runs at the end of
            ' this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A plain DataSet reads the document with its inline schema and rows, so the typed
            ' wrappers below can be built from the tables it finds.
            ds.ReadXml(reader)
            ' As in the serialization constructor, only tables named AcSSPStore and AcSSPFolderTag
            ' get typed wrappers. Any other table in the document is still merged in, but as a
            ' plain DataTable.
            If (Not (ds.Tables("AcSSPStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcSSPStoreDataTable(ds.Tables("AcSSPStore")))
            End If
            If (Not (ds.Tables("AcSSPFolderTag")) Is Nothing) Then
                MyBase.Tables.Add(New AcSSPFolderTagDataTable(ds.Tables("AcSSPFolderTag")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Without this call, the AcSSPStore and AcSSPFolderTag properties would not reflect
            ' the tables just added.
            Me.InitVars
        Else
            ' With no schema in the stream, rows are read into the tables InitClass defined, so
            ' the XML element names must match those column names. InitVars then refreshes the
            ' cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XSD of the current schema as an XmlSchema object by writing it to memory and
    ''' parsing it back. Both schema provider methods use it to compare with, or add to, an
    ''' XmlSchemaSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds after writing; left at the end position, the reader would see an empty stream
        ' and the parse would fail.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that rebinds both table fields and every column field inside each
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks each table up by name and casts it to its typed class. A missing table yields Nothing
    ''' and skips its column rebind. A table of that name that is not the typed class makes CType
    ''' throw InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcSSPStore = CType(MyBase.Tables("AcSSPStore"),AcSSPStoreDataTable)
        ' initTable False is used only when the tables' column fields are already bound, as in the
        ' binary deserialization path.
        If (initTable = true) Then
            If (Not (Me.tableAcSSPStore) Is Nothing) Then
                Me.tableAcSSPStore.InitVars
            End If
        End If
        Me.tableAcSSPFolderTag = CType(MyBase.Tables("AcSSPFolderTag"),AcSSPFolderTagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSSPFolderTag) Is Nothing) Then
                Me.tableAcSSPFolderTag.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set-level defaults and creates both typed tables, AcSSPStore first. With
    ''' EnforceConstraints True, the two primary keys are checked as rows are added or their keys
    ''' change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25990AcSSPStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSSPStore = New AcSSPStoreDataTable()
        MyBase.Tables.Add(Me.tableAcSSPStore)
        Me.tableAcSSPFolderTag = New AcSSPFolderTagDataTable()
        MyBase.Tables.Add(Me.tableAcSSPFolderTag)
    End Sub
    
    ''' <summary>
    ''' The component model matches this method by name to the AcSSPStore property (the
    ''' ShouldSerialize convention); returning False keeps designers from persisting that property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcSSPStore() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same convention for the AcSSPFolderTag property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcSSPFolderTag() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Runs on any change to the table or relation collections but acts only on removals, rebinding
    ''' all typed fields. For example, after AcSSPFolderTag is removed from Tables, the
    ''' AcSSPFolderTag property returns Nothing instead of the detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It describes the set to
    ''' XML serialization as a sequence holding an any element in the set's namespace, and it makes
    ''' sure xs contains the set's full schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The method is Shared, so a fresh instance is created to supply the namespace and schema.
        Dim ds As ims25990AcSSPStoreDM = New ims25990AcSSPStoreDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A comparison is needed only when xs already holds schemas for the same target namespace;
        ' otherwise the schema is added directly at the end.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This set's schema is written once to s1. Each registered schema for the
                ' namespace is then written to s2 in turn so the two byte streams can be compared.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) clears the previous candidate's bytes; otherwise s2 would grow
                    ' across iterations and its length would stop matching s1.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates with a different serialized length are skipped without a byte
                    ' scan; for example, 2,400 bytes against 2,380 moves straight on to the next
                    ' schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step while s1 has bytes left and the bytes read
                        ' agree. The body is empty because each ReadByte call advances the
                        ' positions itself.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the scan reaches the end of s1, the type is returned without adding
                        ' dsSchema, so an existing registration in xs is left as it is.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate ended the scan early. The set's
        ' schema is added, and the same complex type is returned either way.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four AcSSPStore row events; the argument carries the typed row and
    ''' the DataRowAction that fired the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AcSSPStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSSPStoreRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the AcSSPFolderTag row events, shaped like the store handler but typed
    ''' to AcSSPFolderTagRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AcSSPFolderTagRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSSPFolderTagRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcSSPStoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed table of store settings, one row per AcSSPStoreID. These fields cache the table's
        ''' DataColumn objects; InitClass sets them and InitVars refreshes them. Row properties
        ''' index through them, so a field left pointing at another table's column would make every
        ''' row read fail.
        ''' </summary>
        Private columnAcSSPStoreID As Global.System.Data.DataColumn
        
        Private columnAcSSPStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnSSPBaseUrl As Global.System.Data.DataColumn
        
        Private columnSSPApiPath As Global.System.Data.DataColumn
        
        Private columnSSPEmail As Global.System.Data.DataColumn
        
        Private columnSSPPassword As Global.System.Data.DataColumn
        
        Private columnAccessToken As Global.System.Data.DataColumn
        
        Private columnAccessTokenID As Global.System.Data.DataColumn
        
        Private columnSSPBackendID As Global.System.Data.DataColumn
        
        Private columnStorageType As Global.System.Data.DataColumn
        
        Private columnSSPUploadType As Global.System.Data.DataColumn
        
        Private columnSSPRootFolderID As Global.System.Data.DataColumn
        
        Private columnTimeoutSeconds As Global.System.Data.DataColumn
        
        Private columnDuplicateFileAction As Global.System.Data.DataColumn
        
        Private columnSSPOrganizationName As Global.System.Data.DataColumn
        
        Private columnLastConnectedDate As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the table already carries the name that the owning
        ''' set's InitVars looks it up by when the columns and the PK_AcSSPStore constraint are
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSSPStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a plain table read from XML. It copies the name, prefix and minimum capacity, but
        ''' copies case sensitivity, locale and namespace only where the source table overrides its
        ''' DataSet, so inherited values keep following whichever set owns this table. No columns
        ''' are copied; the caller merges them in. table.DataSet must not be Nothing, because each
        ''' comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names; for example, an en-US table inside an en-US set
            ' copies nothing and keeps inheriting the locale.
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
        ''' The base constructor restores the columns and rows from the serialization data. InitVars
        ''' then binds the column fields by name, which the row properties need before any value is
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields directly, so they reflect the most recent
        ''' InitClass or InitVars run. Use them for Select expressions, binding, or indexing a row
        ''' without going through the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcSSPStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSSPStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcSSPStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSSPStoreDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPBaseUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPBaseUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPApiPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPApiPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccessTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccessTokenIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPBackendIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPBackendID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StorageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPUploadTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPUploadType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPRootFolderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPRootFolderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeoutSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeoutSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DuplicateFileActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuplicateFileAction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPOrganizationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPOrganizationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastConnectedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastConnectedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property grids by Browsable(False). The count includes rows marked Deleted
        ''' that have not yet been accepted, because those stay in Rows until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The default property, so table(i) returns the typed row at position i. An index outside
        ''' 0 to Count - 1 fails inside Rows. A Deleted row is still returned, but reading its typed
        ''' properties then throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSSPStoreRow
            Get
                Return CType(Me.Rows(index),AcSSPStoreRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the OnRow overrides below with the typed row. The Changing and Deleting
        ''' events fire before the change is applied, and Changed and Deleted fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPStoreRowChanging As AcSSPStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPStoreRowChanged As AcSSPStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPStoreRowDeleting As AcSSPStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPStoreRowDeleted As AcSSPStoreRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewAcSSPStoreRow on this table. Adding it runs the key and
        ''' non-null checks, so a duplicate AcSSPStoreID, or a required column such as SSPBaseUrl
        ''' left unset, makes this call throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAcSSPStoreRow(ByVal row As AcSSPStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are placed by position, so the array
        ''' below must follow the column order built in InitClass; a column inserted there needs a
        ''' parameter at the same position here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcSSPStoreRow( _
                    ByVal AcSSPStoreID As String,  _
                    ByVal AcSSPStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal SSPBaseUrl As String,  _
                    ByVal SSPApiPath As String,  _
                    ByVal SSPEmail As String,  _
                    ByVal SSPPassword As String,  _
                    ByVal AccessToken As String,  _
                    ByVal AccessTokenID As String,  _
                    ByVal SSPBackendID As String,  _
                    ByVal StorageType As String,  _
                    ByVal SSPUploadType As String,  _
                    ByVal SSPRootFolderID As Integer,  _
                    ByVal TimeoutSeconds As Integer,  _
                    ByVal DuplicateFileAction As String,  _
                    ByVal SSPOrganizationName As String,  _
                    ByVal LastConnectedDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcSSPStoreRow
            ' NewRow fills in the column defaults, such as IsActive 'N' and TimeoutSeconds 100,
            ' before the ItemArray assignment replaces them with the arguments.
            Dim rowAcSSPStoreRow As AcSSPStoreRow = CType(Me.NewRow,AcSSPStoreRow)
            ' The Date and Integer parameters cannot be Nothing, so this overload always stores a
            ' value in LastConnectedDate and SSPRootFolderID; passing Nothing for the date stores
            ' Date.MinValue. Call SetLastConnectedDateNull or SetSSPRootFolderIDNull afterwards to
            ' leave those columns empty.
            Dim columnValuesArray() As Object = New Object() {AcSSPStoreID, AcSSPStoreDesc, AcCompanyID, IsActive, SSPBaseUrl, SSPApiPath, SSPEmail, SSPPassword, AccessToken, AccessTokenID, SSPBackendID, StorageType, SSPUploadType, SSPRootFolderID, TimeoutSeconds, DuplicateFileAction, SSPOrganizationName, LastConnectedDate, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Each value is converted to its column's type on this assignment; an array with more
            ' entries than the 23 columns would be rejected.
            rowAcSSPStoreRow.ItemArray = columnValuesArray
            ' The unique key on AcSSPStoreID and the non-null rules are checked here. On failure
            ' the row is not added and the exception reaches the caller.
            Me.Rows.Add(rowAcSSPStoreRow)
            Return rowAcSSPStoreRow
        End Function
        
        ''' <summary>
        ''' Looks the key up through the primary key that PK_AcSSPStore establishes and returns
        ''' Nothing when no row matches. String comparison follows the table's CaseSensitive
        ''' setting, which InitClass leaves at its default of False, so 'store1' finds a row keyed
        ''' 'STORE1'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAcSSPStoreID(ByVal AcSSPStoreID As String) As AcSSPStoreRow
            Return CType(Me.Rows.Find(New Object() {AcSSPStoreID}),AcSSPStoreRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows as untyped objects, so For Each can declare its loop variable as
        ''' AcSSPStoreRow; rows marked Deleted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into a new instance made by CreateInstance. InitVars
        ''' then looks up each column by name, so every field refers to a column in the clone's own
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSSPStoreDataTable = CType(MyBase.Clone,AcSSPStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this to obtain an instance of this typed class rather than
        ''' a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSSPStoreDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. A name missing from Columns leaves that field
        ''' Nothing, and the row property for that column then fails. A column renamed in InitClass
        ''' must be renamed here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSSPStoreID = MyBase.Columns("AcSSPStoreID")
            Me.columnAcSSPStoreDesc = MyBase.Columns("AcSSPStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnSSPBaseUrl = MyBase.Columns("SSPBaseUrl")
            Me.columnSSPApiPath = MyBase.Columns("SSPApiPath")
            Me.columnSSPEmail = MyBase.Columns("SSPEmail")
            Me.columnSSPPassword = MyBase.Columns("SSPPassword")
            Me.columnAccessToken = MyBase.Columns("AccessToken")
            Me.columnAccessTokenID = MyBase.Columns("AccessTokenID")
            Me.columnSSPBackendID = MyBase.Columns("SSPBackendID")
            Me.columnStorageType = MyBase.Columns("StorageType")
            Me.columnSSPUploadType = MyBase.Columns("SSPUploadType")
            Me.columnSSPRootFolderID = MyBase.Columns("SSPRootFolderID")
            Me.columnTimeoutSeconds = MyBase.Columns("TimeoutSeconds")
            Me.columnDuplicateFileAction = MyBase.Columns("DuplicateFileAction")
            Me.columnSSPOrganizationName = MyBase.Columns("SSPOrganizationName")
            Me.columnLastConnectedDate = MyBase.Columns("LastConnectedDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        ''' <summary>
        ''' Builds the 23 columns in the order the positional AddAcSSPStoreRow overload relies on,
        ''' then adds the primary key and the per-column rules: nullability, captions, length limits
        ''' and default values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSSPStoreID = New Global.System.Data.DataColumn("AcSSPStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSSPStoreID)
            Me.columnAcSSPStoreDesc = New Global.System.Data.DataColumn("AcSSPStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSSPStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnSSPBaseUrl = New Global.System.Data.DataColumn("SSPBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPBaseUrl)
            Me.columnSSPApiPath = New Global.System.Data.DataColumn("SSPApiPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPApiPath)
            Me.columnSSPEmail = New Global.System.Data.DataColumn("SSPEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPEmail)
            Me.columnSSPPassword = New Global.System.Data.DataColumn("SSPPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPPassword)
            Me.columnAccessToken = New Global.System.Data.DataColumn("AccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessToken)
            Me.columnAccessTokenID = New Global.System.Data.DataColumn("AccessTokenID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenID)
            Me.columnSSPBackendID = New Global.System.Data.DataColumn("SSPBackendID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPBackendID)
            Me.columnStorageType = New Global.System.Data.DataColumn("StorageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorageType)
            Me.columnSSPUploadType = New Global.System.Data.DataColumn("SSPUploadType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPUploadType)
            Me.columnSSPRootFolderID = New Global.System.Data.DataColumn("SSPRootFolderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPRootFolderID)
            Me.columnTimeoutSeconds = New Global.System.Data.DataColumn("TimeoutSeconds", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeoutSeconds)
            Me.columnDuplicateFileAction = New Global.System.Data.DataColumn("DuplicateFileAction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuplicateFileAction)
            Me.columnSSPOrganizationName = New Global.System.Data.DataColumn("SSPOrganizationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPOrganizationName)
            Me.columnLastConnectedDate = New Global.System.Data.DataColumn("LastConnectedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastConnectedDate)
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
            ' Passing True makes this unique constraint the table's primary key, which the
            ' Rows.Find call in FindByAcSSPStoreID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSSPStore", New Global.System.Data.DataColumn() {Me.columnAcSSPStoreID}, true))
            Me.columnAcSSPStoreID.AllowDBNull = false
            Me.columnAcSSPStoreID.Unique = true
            Me.columnAcSSPStoreID.Caption = "Store ID"
            ' Limits the key to 40 characters, so a 41-character AcSSPStoreID is rejected.
            ' MaxLength applies only to string columns such as this one.
            Me.columnAcSSPStoreID.MaxLength = 40
            Me.columnAcSSPStoreDesc.AllowDBNull = false
            Me.columnAcSSPStoreDesc.Caption = "Description"
            Me.columnAcSSPStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            ' Rows from NewAcSSPStoreRow start as 'N', whereas the tag table defaults its IsActive
            ' to 'Y'. With MaxLength 1, a value such as 'Yes' is rejected.
            Me.columnIsActive.DefaultValue = CType("N",String)
            Me.columnIsActive.MaxLength = 1
            ' Required, with no default, so a new row must have SSPBaseUrl set before it is added.
            Me.columnSSPBaseUrl.AllowDBNull = false
            Me.columnSSPBaseUrl.Caption = "Base URL"
            Me.columnSSPBaseUrl.MaxLength = 1000
            Me.columnSSPApiPath.Caption = "API Path"
            ' '/api/v1' is filled in for new rows, yet the column accepts DBNull, so
            ' SetSSPApiPathNull can still clear it, after which the getter throws.
            Me.columnSSPApiPath.DefaultValue = CType("/api/v1",String)
            Me.columnSSPApiPath.MaxLength = 50
            Me.columnSSPEmail.AllowDBNull = false
            Me.columnSSPEmail.Caption = "Login Email"
            Me.columnSSPEmail.MaxLength = 200
            ' Required, but no MaxLength is set, so values of any length are accepted in memory.
            ' AccessToken below is likewise unlimited.
            Me.columnSSPPassword.AllowDBNull = false
            Me.columnSSPPassword.Caption = "Login Password"
            Me.columnAccessToken.Caption = "Access Token"
            Me.columnAccessTokenID.Caption = "Access Token ID"
            Me.columnAccessTokenID.MaxLength = 40
            Me.columnSSPBackendID.Caption = "Backend ID"
            Me.columnSSPBackendID.MaxLength = 40
            Me.columnStorageType.Caption = "Storage Type"
            Me.columnStorageType.MaxLength = 20
            Me.columnSSPUploadType.Caption = "Upload Type"
            ' New rows start with 'ssp'. Only the 20-character limit is applied; no list of
            ' allowed values is checked.
            Me.columnSSPUploadType.DefaultValue = CType("ssp",String)
            Me.columnSSPUploadType.MaxLength = 20
            Me.columnSSPRootFolderID.Caption = "Root Folder ID"
            Me.columnTimeoutSeconds.Caption = "Timeout (Seconds)"
            ' New rows get 100. As an Integer column it has no length rule, and zero or negative
            ' values are not rejected here.
            Me.columnTimeoutSeconds.DefaultValue = CType(100,Integer)
            Me.columnDuplicateFileAction.Caption = "Duplicate File Action"
            ' New rows start with 'replace'. Like SSPUploadType, it is free text limited to 20
            ' characters.
            Me.columnDuplicateFileAction.DefaultValue = CType("replace",String)
            Me.columnDuplicateFileAction.MaxLength = 20
            Me.columnSSPOrganizationName.Caption = "Organization"
            Me.columnSSPOrganizationName.MaxLength = 200
            ' No default is set, so a row from NewAcSSPStoreRow holds DBNull here until a date is
            ' assigned.
            Me.columnLastConnectedDate.Caption = "Last Connected"
            ' CreateBy, CreateDate, EditBy, EditDate and Stamp are required and have no defaults,
            ' so all five must be set on a new row before it is added.
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the column defaults filled in. The row joins the table only
        ''' through AddAcSSPStoreRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcSSPStoreRow() As AcSSPStoreRow
            Return CType(Me.NewRow,AcSSPStoreRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is why rows in this table are AcSSPStoreRow instances
        ''' and why the casts in Item and in the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSSPStoreRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it creates row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSSPStoreRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before
        ''' AcSSPStoreRowChanged subscribers. The typed event is skipped when its hidden backing
        ''' field AcSSPStoreRowChangedEvent is Nothing, meaning no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSSPStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSSPStoreRowChanged(Me, New AcSSPStoreRowChangeEvent(CType(e.Row,AcSSPStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a proposed change is applied. An exception thrown by a handler stops the
        ''' change and propagates to the code that made it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSSPStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSSPStoreRowChanging(Me, New AcSSPStoreRowChangeEvent(CType(e.Row,AcSSPStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row is marked Deleted, so handlers cannot read its typed properties,
        ''' which use the current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSSPStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSSPStoreRowDeleted(Me, New AcSSPStoreRowChangeEvent(CType(e.Row,AcSSPStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect, while the typed properties can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSSPStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSSPStoreRowDeleting(Me, New AcSSPStoreRowChangeEvent(CType(e.Row,AcSSPStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately instead of marking it Deleted, so no pending deletion
        ''' remains among the table's changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcSSPStoreRow(ByVal row As AcSSPStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider used when the table is serialized on its own. The type allows any XML
        ''' Schema elements followed by one diffgram element, with fixed namespace and tableTypeName
        ''' attributes identifying this table class. The owning set's schema is added to xs under
        ''' the same comparison as GetTypedDataSetGenerator's set-level counterpart,
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25990AcSSPStoreDM = New ims25990AcSSPStoreDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts elements from the XML Schema namespace, where an inline
            ' schema would appear.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so any number
            ' of schema elements may appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            ' With lax processing, these elements are validated only where a matching declaration
            ' is known.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, unlike the optional schema elements
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the Namespace of the new set instance, so a
            ' reader can tell which set the table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixes the class name the table serializes as; renaming the class means changing this
            ' string as well.
            attribute2.FixedValue = "AcSSPStoreDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same deduplication as the set-level provider: this set's schema is compared byte by
            ' byte with the schemas xs already holds for the namespace.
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
            ' Reached when nothing ended the comparison early; the owning set's schema is
            ' registered so that the type's references resolve.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcSSPFolderTagDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed table of folder tag entries, one row per AcSSPFolderTagID. Each row carries a
        ''' store ID, an item number and a display sequence, and an optional tag code, folder name
        ''' and folder ID, plus the same audit columns as the store table.
        ''' </summary>
        Private columnAcSSPFolderTagID As Global.System.Data.DataColumn
        
        Private columnAcSSPStoreID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnTagCode As Global.System.Data.DataColumn
        
        Private columnFolderName As Global.System.Data.DataColumn
        
        Private columnSSPFolderID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the name AcSSPFolderTag, which the set's InitVars looks up, then builds the columns
        ''' and the PK_AcSSPFolderTag key inside an init block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSSPFolderTag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same wrapping rules as the store table's constructor; the source table must belong to a
        ''' DataSet, and its columns are added later by Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        ''' <summary>
        ''' The base constructor restores the columns and rows; InitVars binds the 14 column fields
        ''' so that the row properties work.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcSSPFolderTagIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSSPFolderTagID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcSSPStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSSPStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TagCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSPFolderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPFolderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row held in Rows, including those marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the typed row at that position; the cast holds because NewRowFromBuilder creates
        ''' AcSSPFolderTagRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSSPFolderTagRow
            Get
                Return CType(Me.Rows(index),AcSSPFolderTagRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events mirror the store table's: Changing and Deleting before the change,
        ''' Changed and Deleted after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPFolderTagRowChanging As AcSSPFolderTagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPFolderTagRowChanged As AcSSPFolderTagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPFolderTagRowDeleting As AcSSPFolderTagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcSSPFolderTagRowDeleted As AcSSPFolderTagRowChangeEventHandler
        
        ''' <summary>
        ''' Only the key on AcSSPFolderTagID and the non-null rules are checked. Nothing verifies
        ''' that the row's AcSSPStoreID exists in AcSSPStore.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAcSSPFolderTagRow(ByVal row As AcSSPFolderTagRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Positional like the store overload: 14 values in InitClass column order. ItemNo and
        ''' ItemDisplaySeq take the arguments rather than their defaults of 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcSSPFolderTagRow( _
                    ByVal AcSSPFolderTagID As String,  _
                    ByVal AcSSPStoreID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal TagCode As String,  _
                    ByVal FolderName As String,  _
                    ByVal SSPFolderID As Integer,  _
                    ByVal IsActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcSSPFolderTagRow
            Dim rowAcSSPFolderTagRow As AcSSPFolderTagRow = CType(Me.NewRow,AcSSPFolderTagRow)
            ' SSPFolderID is an Integer parameter, so this overload always stores a number there;
            ' call SetSSPFolderIDNull afterwards to leave it empty.
            Dim columnValuesArray() As Object = New Object() {AcSSPFolderTagID, AcSSPStoreID, ItemNo, ItemDisplaySeq, AcCompanyID, TagCode, FolderName, SSPFolderID, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcSSPFolderTagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSSPFolderTagRow)
            Return rowAcSSPFolderTagRow
        End Function
        
        ''' <summary>
        ''' Finds a row only by its own key. To get the tags of one store, filter on AcSSPStoreID
        ''' instead, for example with Select("AcSSPStoreID = 'S1'").
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAcSSPFolderTagID(ByVal AcSSPFolderTagID As String) As AcSSPFolderTagRow
            Return CType(Me.Rows.Find(New Object() {AcSSPFolderTagID}),AcSSPFolderTagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSSPFolderTagDataTable = CType(MyBase.Clone,AcSSPFolderTagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSSPFolderTagDataTable()
        End Function
        
        ''' <summary>
        ''' Keep these 14 names in step with InitClass, because every typed row property depends on
        ''' its field being bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSSPFolderTagID = MyBase.Columns("AcSSPFolderTagID")
            Me.columnAcSSPStoreID = MyBase.Columns("AcSSPStoreID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnTagCode = MyBase.Columns("TagCode")
            Me.columnFolderName = MyBase.Columns("FolderName")
            Me.columnSSPFolderID = MyBase.Columns("SSPFolderID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        ''' <summary>
        ''' Creates the 14 columns in the order the positional add overload uses. ItemDisplaySeq is
        ''' Decimal, so a value such as 1.5 is stored exactly, while ItemNo holds whole numbers
        ''' only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSSPFolderTagID = New Global.System.Data.DataColumn("AcSSPFolderTagID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSSPFolderTagID)
            Me.columnAcSSPStoreID = New Global.System.Data.DataColumn("AcSSPStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSSPStoreID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnTagCode = New Global.System.Data.DataColumn("TagCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagCode)
            Me.columnFolderName = New Global.System.Data.DataColumn("FolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolderName)
            Me.columnSSPFolderID = New Global.System.Data.DataColumn("SSPFolderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPFolderID)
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
            ' The primary key covers AcSSPFolderTagID alone. Nothing keys on AcSSPStoreID plus
            ' ItemNo, so two tags of the same store may share an item number.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSSPFolderTag", New Global.System.Data.DataColumn() {Me.columnAcSSPFolderTagID}, true))
            Me.columnAcSSPFolderTagID.AllowDBNull = false
            Me.columnAcSSPFolderTagID.Unique = true
            Me.columnAcSSPFolderTagID.Caption = "Record ID"
            Me.columnAcSSPFolderTagID.MaxLength = 40
            Me.columnAcSSPStoreID.AllowDBNull = false
            Me.columnAcSSPStoreID.Caption = "Store ID"
            Me.columnAcSSPStoreID.MaxLength = 40
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            ' ItemNo and ItemDisplaySeq both start at 1 for new rows. They are required, so the
            ' row class offers no way to set them to DBNull.
            Me.columnItemNo.DefaultValue = CType(1,Integer)
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnItemDisplaySeq.DefaultValue = CType(1,Decimal)
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            ' TagCode, FolderName and SSPFolderID are optional and have no defaults, so a new row
            ' leaves them as DBNull until they are set.
            Me.columnTagCode.Caption = "Tag Code"
            Me.columnTagCode.MaxLength = 50
            Me.columnFolderName.Caption = "Folder Name"
            Me.columnFolderName.MaxLength = 100
            Me.columnSSPFolderID.Caption = "SSP Folder ID"
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            ' Tag rows start active ('Y'), the opposite of store rows; the value is limited to one
            ' character.
            Me.columnIsActive.DefaultValue = CType("Y",String)
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with ItemNo 1, ItemDisplaySeq 1 and IsActive 'Y' filled in.
        ''' AcSSPFolderTagID, AcSSPStoreID, AcCompanyID and the audit columns must still be set
        ''' before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcSSPFolderTagRow() As AcSSPFolderTagRow
            Return CType(Me.NewRow,AcSSPFolderTagRow)
        End Function
        
        ''' <summary>
        ''' Invoked by the base NewRow, so every row this table creates is an AcSSPFolderTagRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSSPFolderTagRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSSPFolderTagRow)
        End Function
        
        ''' <summary>
        ''' Change notifications include adds as well as edits; e.Action distinguishes Add, Change,
        ''' Commit and Rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSSPFolderTagRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSSPFolderTagRowChanged(Me, New AcSSPFolderTagRowChangeEvent(CType(e.Row,AcSSPFolderTagRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, after the base RowChanging event; a handler that
        ''' throws keeps the change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSSPFolderTagRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSSPFolderTagRowChanging(Me, New AcSSPFolderTagRowChangeEvent(CType(e.Row,AcSSPFolderTagRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when the row's current values can no longer be read through the
        ''' typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSSPFolderTagRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSSPFolderTagRowDeleted(Me, New AcSSPFolderTagRowChangeEvent(CType(e.Row,AcSSPFolderTagRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the typed properties still return the row's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSSPFolderTagRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSSPFolderTagRowDeleting(Me, New AcSSPFolderTagRowChangeEvent(CType(e.Row,AcSSPFolderTagRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row immediately. Removing tags does not affect store rows, and removing a
        ''' store row does not affect its tags, since no relation links the two tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcSSPFolderTagRow(ByVal row As AcSSPFolderTagRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same shape as the store table's schema provider, except that tableTypeName is fixed to
        ''' AcSSPFolderTagDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25990AcSSPStoreDM = New ims25990AcSSPStoreDM()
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
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcSSPFolderTagDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison as the other providers; a schema already registered in xs
            ' for this namespace is not added again.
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
    Public Class AcSSPStoreRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, captured once at construction. Every typed property reads its column
        ''' reference from this field, so the row must belong to an AcSSPStoreDataTable.
        ''' </summary>
        Private tableAcSSPStore As AcSSPStoreDataTable
        
        ''' <summary>
        ''' The builder comes from this table's NewRowFromBuilder, so Me.Table is the typed table
        ''' and the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSSPStore = CType(Me.Table,AcSSPStoreDataTable)
        End Sub
        
        ''' <summary>
        ''' The row's key. Changing it on a row already in the table rechecks the unique key, so
        ''' setting it to another row's ID fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcSSPStoreID() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.AcSSPStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.AcSSPStoreIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required and up to 100 characters. The getter has no DBNull guard because the column
        ''' rejects DBNull once the row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcSSPStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.AcSSPStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.AcSSPStoreDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, at most 20 characters; the value is not checked against any company list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single-character flag. No allowed-values rule is set, so any one character is
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, up to 1000 characters, and stored exactly as given, with no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPBaseUrl() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.SSPBaseUrlColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPBaseUrlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column: reading DBNull makes the cast fail, and the getter rethrows that
        ''' failure as a StrongTypingException naming the column. Test IsSSPApiPathNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPApiPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.SSPApiPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPApiPath' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPApiPathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, at most 200 characters; nothing checks its format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPEmail() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.SSPEmailColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPEmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, and its column sets no length limit, so strings of any length are stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPPassword() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.SSPPasswordColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPPasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable and unlimited in length. Reading it while it is DBNull throws
        ''' StrongTypingException, so check IsAccessTokenNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.AccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessToken' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.AccessTokenColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, up to 40 characters, and guarded against DBNull in the same way as
        ''' AccessToken.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessTokenID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.AccessTokenIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenID' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.AccessTokenIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, at most 40 characters; reading it while empty raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPBackendID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.SSPBackendIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPBackendID' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPBackendIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, at most 20 characters, with no default, so new rows start empty here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StorageType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.StorageTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageType' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.StorageTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable despite its 'ssp' default; the default fills new rows, but SetSSPUploadTypeNull
        ''' can still clear the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPUploadType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.SSPUploadTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPUploadType' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPUploadTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column that allows DBNull. Unlike a String property, this getter cannot return
        ''' Nothing, so the exception is the only signal that the value is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPRootFolderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.SSPRootFolderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPRootFolderID' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPRootFolderIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns 100 for rows created through NewAcSSPStoreRow unless the value is changed or
        ''' cleared with SetTimeoutSecondsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeoutSeconds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.TimeoutSecondsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeoutSeconds' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.TimeoutSecondsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 'replace' on new rows; it is nullable, and reading it while it is DBNull
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DuplicateFileAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.DuplicateFileActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DuplicateFileAction' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.DuplicateFileActionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable and up to 200 characters. The column has no default, so the getter throws on
        ''' new rows until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPOrganizationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.SSPOrganizationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPOrganizationName' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.SSPOrganizationNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stays DBNull on rows from NewAcSSPStoreRow until first set, whereas the positional add
        ''' overload always supplies a date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastConnectedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPStore.LastConnectedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastConnectedDate' in table 'AcSSPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPStore.LastConnectedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The audit columns are required, so their getters need no DBNull handling. CreateBy and
        ''' EditBy allow at most 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcSSPStore.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSSPStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcSSPStore.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcSSPStore.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSSPStore.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer. Nothing in this class changes it when other columns are edited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSSPStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSSPStore.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the current version of the column; call it before the SSPApiPath getter, which
        ''' throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSPApiPathNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.SSPApiPathColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull even though the column has a default, because defaults apply only when a
        ''' row is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSPApiPathNull()
            Me(Me.tableAcSSPStore.SSPApiPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading AccessToken, which has no default and so starts as DBNull on
        ''' new rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccessTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.AccessTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccessTokenNull()
            Me(Me.tableAcSSPStore.AccessTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on new rows until an ID is assigned, because the column has no default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccessTokenIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.AccessTokenIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccessTokenIDNull()
            Me(Me.tableAcSSPStore.AccessTokenIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSPBackendIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.SSPBackendIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSPBackendIDNull()
            Me(Me.tableAcSSPStore.SSPBackendIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStorageTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.StorageTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStorageTypeNull()
            Me(Me.tableAcSSPStore.StorageTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' New rows report False here because of the 'ssp' default, unless the value has since been
        ''' cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSPUploadTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.SSPUploadTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSPUploadTypeNull()
            Me(Me.tableAcSSPStore.SSPUploadTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The root folder ID has no default, so new rows report True here until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSPRootFolderIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.SSPRootFolderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSPRootFolderIDNull()
            Me(Me.tableAcSSPStore.SSPRootFolderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' New rows report False because of the default of 100, unless SetTimeoutSecondsNull has
        ''' run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeoutSecondsNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.TimeoutSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeoutSecondsNull()
            Me(Me.tableAcSSPStore.TimeoutSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuplicateFileActionNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.DuplicateFileActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuplicateFileActionNull()
            Me(Me.tableAcSSPStore.DuplicateFileActionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSPOrganizationNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.SSPOrganizationNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSPOrganizationNameNull()
            Me(Me.tableAcSSPStore.SSPOrganizationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on rows created through NewAcSSPStoreRow until a date is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastConnectedDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPStore.LastConnectedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastConnectedDateNull()
            Me(Me.tableAcSSPStore.LastConnectedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcSSPFolderTagRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, captured at construction so that each property can look up its
        ''' column without searching by name.
        ''' </summary>
        Private tableAcSSPFolderTag As AcSSPFolderTagDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSSPFolderTag = CType(Me.Table,AcSSPFolderTagDataTable)
        End Sub
        
        ''' <summary>
        ''' The row's key. Reassigning it rechecks PK_AcSSPFolderTag, so a value already used by
        ''' another row fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcSSPFolderTagID() As String
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.AcSSPFolderTagIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.AcSSPFolderTagIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string copy of a store key. Setting it does not check that a matching AcSSPStore
        ''' row exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcSSPStoreID() As String
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.AcSSPStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.AcSSPStoreIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer that starts at 1; it is not kept unique within a store.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.ItemNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as Decimal, so a value such as 1.5 comes back as 1.5; it starts at 1 on new
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional, up to 50 characters. Reading it while it is DBNull throws
        ''' StrongTypingException, so check IsTagCodeNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TagCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPFolderTag.TagCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagCode' in table 'AcSSPFolderTag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.TagCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional, up to 100 characters, and guarded against DBNull in the same way as TagCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FolderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPFolderTag.FolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FolderName' in table 'AcSSPFolderTag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.FolderNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Integer with no default; a new row throws here until a value is set, so test
        ''' IsSSPFolderIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSPFolderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSSPFolderTag.SSPFolderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPFolderID' in table 'AcSSPFolderTag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.SSPFolderIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required one-character flag that starts as 'Y'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSSPFolderTag.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSSPFolderTag.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True on new rows until a tag code is assigned, because the column has no default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTagCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPFolderTag.TagCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTagCodeNull()
            Me(Me.tableAcSSPFolderTag.TagCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on new rows until a folder name is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFolderNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPFolderTag.FolderNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFolderNameNull()
            Me(Me.tableAcSSPFolderTag.FolderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on new rows until SSPFolderID is assigned; the positional add overload always fills
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSPFolderIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSSPFolderTag.SSPFolderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSPFolderIDNull()
            Me(Me.tableAcSSPFolderTag.SSPFolderIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AcSSPStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event argument pairing the typed row with its DataRowAction. Both are fixed at
        ''' construction and exposed read-only.
        ''' </summary>
        Private eventRow As AcSSPStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AcSSPStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AcSSPStoreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action tells handlers why the event fired, for example Add for a newly added row,
        ''' Change for an edit, or Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AcSSPFolderTagRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same shape for folder tag rows. The row held here is the instance the table holds, so
        ''' edits made through it change the table.
        ''' </summary>
        Private eventRow As AcSSPFolderTagRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AcSSPFolderTagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AcSSPFolderTagRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

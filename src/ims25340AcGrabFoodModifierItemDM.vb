'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25340AcGrabFoodModifierItemDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25340AcGrabFoodModifierItemDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the dataset's one typed table, read by the typed property. InitVars
    ''' refreshes it after deserialization, cloning or table removal, so it must not be treated as
    ''' fixed after construction.
    ''' </summary>
    Private tableAcGrabFoodModifierItem As AcGrabFoodModifierItemDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, and
    ''' InitClass sets it to IncludeSchema again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' The base constructor is called without arguments, so the dataset starts empty and
        ' InitClass below builds the whole schema by hand.
        MyBase.New
        ' BeginInit and EndInit wrap the schema setup, so the table and its constraints are added
        ' as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The same handler listens to both the Tables and Relations collections. A removal from
        ' either one makes SchemaChanged call InitVars, so the cached table field never points at
        ' a table that has left this dataset.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' The handlers are attached before EndInit. Any collection change raised while
        ' initialization finishes already reaches SchemaChanged.
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base class not to build the schema itself. The branches
        ' below rebuild it from the serialized data instead.
        MyBase.New(info, context, false)
        ' For binary serialization the base constructor has already restored the tables. The code
        ' only rebinds the cached field and hooks the schema-change handlers, then returns early
        ' without reading the XML schema entry.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing false skips the table's own InitVars. The table's deserialization
            ' constructor already ran it when the base class restored that table, so running it
            ' here would repeat the work.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" key of the serialization info.
        ' Both branches below parse it from this string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a scratch DataSet first, so the typed table
        ' class can be put in place before columns and rows arrive. Otherwise the plain
        ' ReadXmlSchema path builds untyped tables straight into this dataset.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The scratch DataSet exists only to parse the schema. Its table is the source from
            ' which the typed table copies its name, prefix and other settings.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the serialized schema has no table with this fixed name, no typed table is added.
            ' The cached field then stays Nothing after InitVars.
            If (Not (ds.Tables("AcGrabFoodModifierItem")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings, not columns. The
                ' Merge further down adds the columns to this still-empty typed table.
                MyBase.Tables.Add(New AcGrabFoodModifierItemDataTable(ds.Tables("AcGrabFoodModifierItem")))
            End If
            ' The dataset-level settings are copied before Merge. The merged tables then fall
            ' under the right name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies every column,
            ' constraint and relation the typed table lacks. Without it the typed table would stay
            ' columnless.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars also runs the table's InitVars. This binds the column
            ' fields to the columns Merge has just created.
            Me.InitVars
        Else
            ' In the schema-excluded mode the schema string is read straight into this dataset,
            ' with no scratch copy and no typed wrapping step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data into the tables whose schema was set up above. This has to
        ' follow schema creation, or the rows would have no columns to go into.
        Me.GetSerializationData(info, context)
        ' The schema-change handlers are attached only after the schema and data are restored. The
        ' rebuild above therefore does not trigger InitVars mid-way.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGrabFoodModifierItem() As AcGrabFoodModifierItemDataTable
        Get
            ' Returns the cached field, not a lookup by name. If that table has been removed,
            ' SchemaChanged has already reset the field to whatever InitVars finds.
            Return Me.tableAcGrabFoodModifierItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Read by Clone to carry the mode over to the copy. Also read by the platform when it
            ' decides whether to write the full schema during serialization.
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
            ' The Tables shadow only changes the designer attributes and returns the base
            ' collection unchanged. Code that adds or removes tables through it still raises the
            ' schema-change events.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Like Tables, the Relations shadow returns the base collection itself, only hidden
            ' from designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The platform calls this override when it needs a fresh instance of the derived dataset.
        ' It repeats the schema setup of the public constructor, but without attaching the
        ' schema-change handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this class. The cast holds
        ' because the base creates an object of the runtime type.
        Dim cln As ims25340AcGrabFoodModifierItemDM = CType(MyBase.Clone,ims25340AcGrabFoodModifierItemDM)
        ' Rebinds the clone's cached table field and column fields to the clone's own tables.
        ' Without this, its typed property could return a stale or missing table.
        cln.InitVars
        ' The serialization mode lives in a private field, and base Clone has no knowledge of it.
        ' It is copied by hand so the clone serializes the same way as its source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops design-time serialization of the Tables collection. The schema
        ' comes from InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, but for relations. This dataset defines none in
        ' InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The reader's content decides the mode. The typed-wrapping path is used only when the
        ' incoming XML carries its own schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table InitClass created. Adding a second table under the same name
            ' below would otherwise fail with a duplicate-name error.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads both schema and data into a scratch DataSet. The typed table is then built
            ' from the scratch table, and its rows arrive through the Merge.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcGrabFoodModifierItem")) Is Nothing) Then
                ' If the incoming XML lacks a table with this fixed name, nothing typed is added.
                ' The cached field ends up Nothing after InitVars.
                MyBase.Tables.Add(New AcGrabFoodModifierItemDataTable(ds.Tables("AcGrabFoodModifierItem")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings over the columns and rows from the scratch
            ' DataSet into the typed table added above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing typed table, which keeps
            ' the columns InitClass built. InitVars then refreshes the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back. Callers receive an XmlSchema object
        ' built from exactly what WriteXmlSchema produces.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this the reader would start at the end and
        ' find no schema to parse.
        stream.Position = 0
        ' Nothing is passed as the validation handler, so any schema error raises an exception
        ' instead of being reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always refreshes the table's column fields too. The serialization
        ' constructor's binary path calls the Boolean overload directly to skip that step.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its fixed name and casts it to the typed class. A missing table
        ' gives Nothing rather than an error.
        Me.tableAcGrabFoodModifierItem = CType(MyBase.Tables("AcGrabFoodModifierItem"),AcGrabFoodModifierItemDataTable)
        ' The column fields are refreshed only when requested and the table exists. A Nothing
        ' table is skipped so the call cannot fail after the table has been removed.
        If (initTable = true) Then
            If (Not (Me.tableAcGrabFoodModifierItem) Is Nothing) Then
                Me.tableAcGrabFoodModifierItem.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' These names and settings define the dataset's identity in XML. GetTypedDataSetSchema and
        ' GetTypedTableSchema build a fresh instance, so they see these values.
        Me.DataSetName = "ims25340AcGrabFoodModifierItemDM"
        Me.Prefix = ""
        ' With constraints enforced, the primary key and non-null rules set up in the table's
        ' InitClass are checked as rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table builds its own columns in its constructor. Once added here, it is the
        ' single table of the dataset.
        Me.tableAcGrabFoodModifierItem = New AcGrabFoodModifierItemDataTable()
        MyBase.Tables.Add(Me.tableAcGrabFoodModifierItem)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcGrabFoodModifierItem() As Boolean
        ' The compiler does not call this method. Its False result keeps the design-time
        ' serializer from writing the table property's contents.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. An addition of a same-named table is picked up by the
        ' InitVars calls that the deserialization and read paths make on their own.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built so the schema reflects InitClass. The returned type only
        ' points at that schema's namespace through an xs:any particle.
        Dim ds As ims25340AcGrabFoodModifierItemDM = New ims25340AcGrabFoodModifierItemDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard particle is limited to the dataset's own namespace. Any element from that
        ' namespace is then accepted inside the type.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The full dataset schema is the part added to the schema set. The complex type returned
        ' by this method is only a thin wrapper around it.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for this target namespace, they are compared byte for
        ' byte before anything is added. This keeps an identical schema from being added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once into s1. Each schema already in the set is
                ' then written into s2 and compared against it.
                dsSchema.Write(s1)
                ' Several schemas can share one target namespace, so every one of them is checked.
                ' The first exact match ends the search.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 before each write, so bytes from a longer earlier schema cannot
                    ' remain and distort the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first test. Only schemas whose serialized size
                    ' matches are compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop advances both streams one byte at a time and stops at the first
                        ' mismatch. ReadByte has already moved past that mismatched byte, so
                        ' s1.Position then stays short of the end. For example, with two 10-byte
                        ' streams that differ at the fourth byte, the loop stops with Position at
                        ' 4, not 10.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The schema set already
                        ' holds this exact schema, so the type is returned without adding a copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed on every exit path, including the early Return
                ' from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when the namespace was not in the
        ' set at all. The dataset schema is added so the returned type can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Delegate type shared by all four typed row events of the table. Handlers receive the typed
    ''' row and the row action, not the untyped DataRowChangeEventArgs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcGrabFoodModifierItemRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGrabFoodModifierItemRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcGrabFoodModifierItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGrabFoodModifierItemRow)
        
        ''' <summary>
        ''' These column fields are filled by InitClass for a new table and by InitVars after
        ''' cloning or deserialization. The typed row properties read every value through them.
        ''' </summary>
        Private columnAcGrabFoodModifierItemID As Global.System.Data.DataColumn
        
        Private columnAcGrabFoodModifierItemName As Global.System.Data.DataColumn
        
        Private columnAcGrabFoodModifierGroupID As Global.System.Data.DataColumn
        
        Private columnAcGrabFoodModifierGroupName As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnAcStockBarcode As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnModifierItemPrice As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so the columns and constraint are created in
            ' a table that already has its final name.
            Me.TableName = "AcGrabFoodModifierItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from those
            ' of the source table's dataset. Otherwise the typed table keeps inheriting them from
            ' whichever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form. Two CultureInfo objects for the same
            ' culture therefore count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied. No columns are created here: the
            ' caller fills them in through Merge and then calls InitVars.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the column fields to them by name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabFoodModifierItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabFoodModifierItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabFoodModifierItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabFoodModifierItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabFoodModifierGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabFoodModifierGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGrabFoodModifierGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabFoodModifierGroupName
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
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
        Public ReadOnly Property AcStockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBarcode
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifierItemPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifierItemPrice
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in the collection, including rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGrabFoodModifierItemRow
            Get
                ' Indexes the raw row collection and casts the result, so the usual index-range
                ' check of that collection applies.
                Return CType(Me.Rows(index),AcGrabFoodModifierItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base handlers, and only when a handler is attached. The same pattern
        ''' holds for the three row events that follow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodModifierItemRowChanging As AcGrabFoodModifierItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodModifierItemRowChanged As AcGrabFoodModifierItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodModifierItemRowDeleting As AcGrabFoodModifierItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGrabFoodModifierItemRowDeleted As AcGrabFoodModifierItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGrabFoodModifierItemRow(ByVal row As AcGrabFoodModifierItemRow)
            ' The row should come from NewAcGrabFoodModifierItemRow of this same table. Adding it
            ' runs the primary-key, non-null and length checks set up in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGrabFoodModifierItemRow(ByVal AcGrabFoodModifierItemID As String, ByVal AcGrabFoodModifierItemName As String, ByVal AcGrabFoodModifierGroupID As String, ByVal AcGrabFoodModifierGroupName As String, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal AcStockBarcode As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal ModifierItemPrice As Decimal, ByVal StockDescription1 As String) As AcGrabFoodModifierItemRow
            Dim rowAcGrabFoodModifierItemRow As AcGrabFoodModifierItemRow = CType(Me.NewRow,AcGrabFoodModifierItemRow)
            ' The values must follow the column order of InitClass exactly, 17 in all, because
            ' ItemArray assigns them by position. A reordered column would silently receive the
            ' wrong value.
            Dim columnValuesArray() As Object = New Object() {AcGrabFoodModifierItemID, AcGrabFoodModifierItemName, AcGrabFoodModifierGroupID, AcGrabFoodModifierGroupName, AcCompanyID, AcCompanyName, AcStockID, AcStockUOMID, AcStockBarcode, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, ModifierItemPrice, StockDescription1}
            ' Each value in ItemArray is converted to its column type and checked against
            ' MaxLength. A string longer than its limit, such as a 21-character ID against the 20
            ' allowed, is rejected before the row is added.
            rowAcGrabFoodModifierItemRow.ItemArray = columnValuesArray
            ' Adding the row is what enforces uniqueness. A second row with an existing
            ' AcGrabFoodModifierItemID fails here.
            Me.Rows.Add(rowAcGrabFoodModifierItemRow)
            Return rowAcGrabFoodModifierItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGrabFoodModifierItemID(ByVal AcGrabFoodModifierItemID As String) As AcGrabFoodModifierItemRow
            ' Find works because the constraint in InitClass marks the ID column as the primary
            ' key. It returns Nothing when no row has the given ID.
            Return CType(Me.Rows.Find(New Object() {AcGrabFoodModifierItemID}),AcGrabFoodModifierItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance and copies the columns.
            ' InitVars then points the clone's column fields at its own columns, not at the source
            ' table's.
            Dim cln As AcGrabFoodModifierItemDataTable = CType(MyBase.Clone,AcGrabFoodModifierItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create copies of the typed class rather than a plain DataTable,
            ' which the cast in Clone depends on.
            Return New AcGrabFoodModifierItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name, so a renamed or missing column leaves its field Nothing.
            ' Any typed row property that reads such a column then fails.
            Me.columnAcGrabFoodModifierItemID = MyBase.Columns("AcGrabFoodModifierItemID")
            Me.columnAcGrabFoodModifierItemName = MyBase.Columns("AcGrabFoodModifierItemName")
            Me.columnAcGrabFoodModifierGroupID = MyBase.Columns("AcGrabFoodModifierGroupID")
            Me.columnAcGrabFoodModifierGroupName = MyBase.Columns("AcGrabFoodModifierGroupName")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnAcStockBarcode = MyBase.Columns("AcStockBarcode")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnModifierItemPrice = MyBase.Columns("ModifierItemPrice")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are created in the order that AddAcGrabFoodModifierItemRow expects for
            ' its values. Each one maps to an XML element.
            Me.columnAcGrabFoodModifierItemID = New Global.System.Data.DataColumn("AcGrabFoodModifierItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierItemID)
            Me.columnAcGrabFoodModifierItemName = New Global.System.Data.DataColumn("AcGrabFoodModifierItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierItemName)
            Me.columnAcGrabFoodModifierGroupID = New Global.System.Data.DataColumn("AcGrabFoodModifierGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierGroupID)
            Me.columnAcGrabFoodModifierGroupName = New Global.System.Data.DataColumn("AcGrabFoodModifierGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierGroupName)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnAcStockBarcode = New Global.System.Data.DataColumn("AcStockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBarcode)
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
            Me.columnModifierItemPrice = New Global.System.Data.DataColumn("ModifierItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemPrice)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            ' The last argument, True, makes this unique constraint the table's primary key.
            ' FindByAcGrabFoodModifierItemID depends on that.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGrabFoodModifierItemID}, true))
            ' The ID is both required and unique, matching the primary-key constraint just added,
            ' so neither a Nothing nor a duplicate ID can be stored.
            Me.columnAcGrabFoodModifierItemID.AllowDBNull = false
            Me.columnAcGrabFoodModifierItemID.Unique = true
            Me.columnAcGrabFoodModifierItemID.Caption = "Modifier ID"
            Me.columnAcGrabFoodModifierItemID.MaxLength = 20
            ' Required columns get AllowDBNull False. Their typed getters cast directly and have
            ' no matching Is...Null or Set...Null helpers.
            Me.columnAcGrabFoodModifierItemName.AllowDBNull = false
            Me.columnAcGrabFoodModifierItemName.Caption = "Modifier Name"
            Me.columnAcGrabFoodModifierItemName.MaxLength = 40
            Me.columnAcGrabFoodModifierGroupID.AllowDBNull = false
            Me.columnAcGrabFoodModifierGroupID.Caption = "Modifier Group ID"
            Me.columnAcGrabFoodModifierGroupID.MaxLength = 20
            ' Group name, company name, stock ID, unit and barcode are the five columns left
            ' nullable. Each has a Try-wrapped getter plus Is...Null and Set...Null helpers on the
            ' row.
            Me.columnAcGrabFoodModifierGroupName.Caption = "Group Name"
            Me.columnAcGrabFoodModifierGroupName.MaxLength = 50
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.Caption = "UoM"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnAcStockBarcode.Caption = "Barcode"
            Me.columnAcStockBarcode.MaxLength = 40
            Me.columnIsActive.AllowDBNull = false
            ' IsActive is stored as a string of at most one character, not as a Boolean.
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            ' The price column is required but has no MaxLength, since length limits apply only to
            ' string columns.
            Me.columnModifierItemPrice.AllowDBNull = false
            Me.columnModifierItemPrice.Caption = "Price"
            Me.columnStockDescription1.AllowDBNull = false
            Me.columnStockDescription1.Caption = "Description"
            Me.columnStockDescription1.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGrabFoodModifierItemRow() As AcGrabFoodModifierItemRow
            ' Goes through NewRow so the base class builds the row through NewRowFromBuilder. The
            ' new row is not in the table until it is added.
            Return CType(Me.NewRow,AcGrabFoodModifierItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this for every new row, so each row in this table is a typed
            ' row and the casts elsewhere succeed.
            Return New AcGrabFoodModifierItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds. The base uses it when it
            ' creates row arrays.
            Return GetType(AcGrabFoodModifierItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event sees the row after the untyped
            ' RowChanged subscribers.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is checked, so a typed event argument is built
            ' only when a handler is attached.
            If (Not (Me.AcGrabFoodModifierItemRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodModifierItemRowChanged(Me, New AcGrabFoodModifierItemRowChangeEvent(CType(e.Row,AcGrabFoodModifierItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabFoodModifierItemRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodModifierItemRowChanging(Me, New AcGrabFoodModifierItemRowChangeEvent(CType(e.Row,AcGrabFoodModifierItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabFoodModifierItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodModifierItemRowDeleted(Me, New AcGrabFoodModifierItemRowChangeEvent(CType(e.Row,AcGrabFoodModifierItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabFoodModifierItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabFoodModifierItemRowDeleting(Me, New AcGrabFoodModifierItemRowChangeEvent(CType(e.Row,AcGrabFoodModifierItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGrabFoodModifierItemRow(ByVal row As AcGrabFoodModifierItemRow)
            ' Rows.Remove drops the row from the collection at once instead of marking it deleted.
            ' A later update cannot see it as a deletion, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML type for this table on its own: a sequence of schema elements and
            ' diffgram content, plus fixed attributes that name the dataset namespace and the
            ' table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25340AcGrabFoodModifierItemDM = New ims25340AcGrabFoodModifierItemDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard lets any element from the XML Schema namespace appear, and lax
            ' processing validates it only when a declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A minimum of zero makes the inline schema optional.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means no upper limit on the number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard takes the diffgram content, which carries the table's rows and
            ' their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A minimum of one makes the diffgram element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace is fixed to the value that InitClass leaves on the dataset. A reader
            ' can use it to check that the payload belongs to this dataset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixes the type-name attribute to the typed table's class name, so the table type can
            ' be identified from the schema.
            attribute2.FixedValue = "AcGrabFoodModifierItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema-set duplicate check works the same way as in GetTypedDataSetSchema. A
            ' byte-identical dataset schema already present under the same namespace is not added
            ' again.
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
    Public Class AcGrabFoodModifierItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, set once in the constructor. Every property uses it to reach its
        ''' column object, instead of looking the column up by name.
        ''' </summary>
        Private tableAcGrabFoodModifierItem As AcGrabFoodModifierItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already tied the row to its table, so Me.Table is available here.
            ' The cast holds because only the typed table creates these rows.
            Me.tableAcGrabFoodModifierItem = CType(Me.Table,AcGrabFoodModifierItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierItemID() As String
            Get
                ' Required column, read with a direct cast. On a new row whose ID has not yet been
                ' assigned, the value is DBNull and the cast raises InvalidCastException.
                Return CType(Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierItemIDColumn),String)
            End Get
            Set
                ' The assignment goes through the row indexer, which enforces the non-null and
                ' 20-character limits. Uniqueness is checked once the row is in the table.
                Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierItemName() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierItemNameColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierGroupID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierGroupName() As String
            Get
                Try 
                    ' Nullable column: test IsAcGrabFoodModifierGroupNameNull first, because a
                    ' DBNull value makes the cast fail.
                    Return CType(Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rethrown as StrongTypingException with the original
                    ' exception inside. Callers see which column was null.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodModifierGroupName' in table 'AcGrabFoodModifierIt"& _ 
                            "em' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodModifierItem.AcCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyName' in table 'AcGrabFoodModifierItem' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodModifierItem.AcStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'AcGrabFoodModifierItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodModifierItem.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'AcGrabFoodModifierItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodModifierItem.AcStockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBarcode' in table 'AcGrabFoodModifierItem' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.AcStockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                ' Holds the single-character active flag as a string. A DBNull value, possible
                ' only before the value is set, fails the cast.
                Return CType(Me(Me.tableAcGrabFoodModifierItem.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                ' Date cast with no null handling. The column is required, so a stored row always
                ' has a value here.
                Return CType(Me(Me.tableAcGrabFoodModifierItem.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' The Integer stamp column is required. The getter unboxes the stored value
                ' directly.
                Return CType(Me(Me.tableAcGrabFoodModifierItem.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemPrice() As Decimal
            Get
                ' The price is a required Decimal. Reading it from a new row before it is set
                ' fails the cast.
                Return CType(Me(Me.tableAcGrabFoodModifierItem.ModifierItemPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.ModifierItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodModifierItem.StockDescription1Column),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodModifierItem.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodModifierGroupNameNull() As Boolean
            ' Checks DBNull directly through the column object, with no cast, so it is safe to
            ' call before reading the group-name property.
            Return Me.IsNull(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodModifierGroupNameNull()
            ' DBNull is stored instead of Nothing, so IsAcGrabFoodModifierGroupNameNull reports
            ' True afterwards. This is allowed only because the column accepts nulls.
            Me(Me.tableAcGrabFoodModifierItem.AcGrabFoodModifierGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            ' Use this check before reading AcCompanyName, whose getter throws
            ' StrongTypingException on DBNull.
            Return Me.IsNull(Me.tableAcGrabFoodModifierItem.AcCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            Me(Me.tableAcGrabFoodModifierItem.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDNull() As Boolean
            ' The stock ID is optional. Testing with this method avoids the exception its getter
            ' raises on DBNull.
            Return Me.IsNull(Me.tableAcGrabFoodModifierItem.AcStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDNull()
            ' Clears the stock ID by storing DBNull. The same pattern holds for the unit and
            ' barcode setters below.
            Me(Me.tableAcGrabFoodModifierItem.AcStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodModifierItem.AcStockUOMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDNull()
            Me(Me.tableAcGrabFoodModifierItem.AcStockUOMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodModifierItem.AcStockBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockBarcodeNull()
            Me(Me.tableAcGrabFoodModifierItem.AcStockBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcGrabFoodModifierItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row that the event concerns, the same object that the base event's Row held.
        ''' </summary>
        Private eventRow As AcGrabFoodModifierItemRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event, such as Add, Change or Delete. Handlers can
        ''' tell the cases apart with it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcGrabFoodModifierItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row and action are stored as given and exposed read-only, so a handler cannot
            ' swap them.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcGrabFoodModifierItemRow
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

' Defines a typed in-memory DataSet with a single AcEPayServiceStore table. Each row carries
' store, company, location and terminal identifiers, merchant codes, certificate bytes and file
' names, sandbox and production service URLs, active and sandbox flags, and audit fields. The
' outer ims25760AcEPayServiceStoreDM class builds the table in InitClass and caches it in a field.
' That cache is refreshed through InitVars when a table is removed, when the set is cloned or
' reads XML, and on the binary and schema-including deserialization paths. The nested
' AcEPayServiceStoreDataTable creates the 24 columns, the primary key and the length and null
' rules, caches each column reference, and hands out AcEPayServiceStoreRow objects whose typed
' properties read and write through those cached columns. Base-table row change and delete
' notifications are re-raised as typed events carrying an AcEPayServiceStoreRowChangeEvent.
Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25760AcEPayServiceStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25760AcEPayServiceStoreDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table, returned by the AcEPayServiceStore property. InitClass
    ''' sets it, and InitVars looks it up again by the name "AcEPayServiceStore", so it becomes
    ''' Nothing once that table is removed from Tables.
    ''' </summary>
    Private tableAcEPayServiceStore As AcEPayServiceStoreDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. IncludeSchema means
    ''' serialized output carries the full XML schema, and the deserialization and
    ''' ReadXmlSerializable paths branch on the mode found in the incoming data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Follows the standard DataSet initialization sequence: BeginInit suspends constraint and
        ' schema processing while InitClass adds the table and its columns, and EndInit then
        ' applies the pending work in one step.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, and SchemaChanged
        ' reacts only to removals, so building the fixed schema never triggers a redundant
        ' InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit must follow InitClass; calling it earlier would process the table before its
        ' columns, key constraint and handlers are in place.
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False stops the base from building a schema itself, so this constructor can
        ' choose between the binary path and the XML schema path below and create the typed table
        ' on its own.
        MyBase.New(info, context, false)
        ' In binary format the base constructor has already restored the tables, including the
        ' typed table, whose own deserialization constructor bound its column fields.
        ' InitVars(False) therefore only re-reads the table reference, and the method returns
        ' early without reading any XML schema.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" entry. It is read before the
        ' mode check because both branches below need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. Its table is then
        ' wrapped in a typed table, so Merge fills the typed instance instead of creating an
        ' untyped DataTable under the same name.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only when the incoming schema actually contains a table
            ' named "AcEPayServiceStore". Otherwise this set is left without that table, and
            ' InitVars later caches Nothing.
            If (Not (ds.Tables("AcEPayServiceStore")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings, not columns. The
                ' columns arrive through the Merge call below, so this Add must happen before
                ' Merge.
                MyBase.Tables.Add(New AcEPayServiceStoreDataTable(ds.Tables("AcEPayServiceStore")))
            End If
            ' Dataset-level settings are copied from the schema-only DataSet before merging, so
            ' the merge runs under the incoming name, namespace, locale, case rule and constraint
            ' setting rather than the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create every column the typed table lacks. The
            ' typed table was built empty, so this is where all its columns come from. False means
            ' existing changes are not preserved over incoming ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds both the table field and every column field to the objects Merge just created,
            ' since the typed row properties read through those fields.
            Me.InitVars
        Else
            ' For any other mode, the schema string is read directly into this instance. This
            ' branch does not call InitVars itself.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data stored in the serialization info. It comes after the schema steps
        ' because rows can only be placed into tables and columns that already exist.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so the tables and merges done during construction do not fire
        ' SchemaChanged. From here on, removing a table clears the cached reference.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEPayServiceStore() As AcEPayServiceStoreDataTable
        Get
            ' Returns the cached field rather than looking the table up, so the result is only as
            ' current as the last InitClass or InitVars call.
            Return Me.tableAcEPayServiceStore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The getter and setter only touch the private field. The base DataSet reads this
            ' overridden property when deciding whether to write the schema during serialization.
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
            ' Shadows the base Tables only to hide it from designer serialization; it returns the
            ' same collection, so adds and removals still raise the CollectionChanged events
            ' handled by SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadows the base Relations for the same designer-visibility reason. This set defines
            ' no relations, but a removal here still routes through SchemaChanged.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Called by the base DataSet when it needs this derived set to rebuild its fixed schema.
        ' It runs the same BeginInit, InitClass, EndInit sequence as the public constructor but
        ' attaches no handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this class without its rows. The
        ' cast holds because the copy keeps the derived type.
        Dim cln As ims25760AcEPayServiceStoreDM = CType(MyBase.Clone,ims25760AcEPayServiceStoreDM)
        ' Rebinds the clone's table and column fields to the clone's own objects, so its typed
        ' accessors do not point at this instance's table.
        cln.InitVars
        ' The mode lives in a private field the base copy cannot see, so it is carried over
        ' explicitly; otherwise the clone would keep whatever its own initialization set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out the Tables collection. InitClass
        ' recreates the table, so persisting it would add a duplicate on reload.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as ShouldSerializeTables, applied to the Relations collection.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is detected from the XML being read, not from this instance's setting, so a
        ' document written with a schema takes the merge path even if this set prefers
        ' ExcludeSchema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears every table and setting first, so the typed table added below does not
            ' collide with the one InitClass created under the same name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reading into a throwaway plain DataSet captures both schema and data. The typed
            ' table is then created empty and filled by the Merge that follows, mirroring the
            ' deserialization constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcEPayServiceStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcEPayServiceStoreDataTable(ds.Tables("AcEPayServiceStore")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the deserialization constructor, MissingSchemaAction.Add lets Merge create the
            ' columns on the empty typed table and copy the rows into it.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read straight into the existing typed table,
            ' whose columns already come from InitClass. InitVars then refreshes the cached
            ' references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Renders this set's schema into an XmlSchema object by writing it as XML to memory and
        ' parsing it back.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream to its start. After WriteXmlSchema the position sits at the end, and
        ' XmlSchema.Read would find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless overload always refreshes the column fields as well as the table
        ' field, by passing True.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name each time. If the table is missing, CType of Nothing yields
        ' Nothing; if a non-typed table holds that name, the cast throws InvalidCastException.
        Me.tableAcEPayServiceStore = CType(MyBase.Tables("AcEPayServiceStore"),AcEPayServiceStoreDataTable)
        ' With initTable False, only the table reference is refreshed. The binary deserialization
        ' path uses this because the table's own constructor already bound its columns.
        If (initTable = true) Then
            ' Guards against the table having been removed or absent from loaded data, in which
            ' case there are no columns to bind.
            If (Not (Me.tableAcEPayServiceStore) Is Nothing) Then
                Me.tableAcEPayServiceStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Fixes the set's name, which also becomes the XML root element name, with an empty
        ' prefix. The deserialization and XML-read paths overwrite these from the incoming data.
        Me.DataSetName = "ims25760AcEPayServiceStoreDM"
        Me.Prefix = ""
        ' Constraint enforcement stays on, so the unique key on AcEPayServiceStoreMID and the
        ' non-null column rules are checked whenever rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the typed table through its public constructor, which builds all columns and the
        ' key, then registers it so Tables and the cached field refer to the same object.
        Me.tableAcEPayServiceStore = New AcEPayServiceStoreDataTable()
        MyBase.Tables.Add(Me.tableAcEPayServiceStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEPayServiceStore() As Boolean
        ' Tells designer serialization not to persist the AcEPayServiceStore property, since the
        ' table is rebuilt by InitClass rather than restored from designer code.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a refresh. For example, after Tables.Remove("AcEPayServiceStore"),
        ' InitVars finds no such table and the AcEPayServiceStore property returns Nothing instead
        ' of the detached table. Additions do not refresh the cache.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Schema provider named in the class's XmlSchemaProvider attribute. It describes this set
        ' for XML serialization as a sequence holding one wildcard element in the set's namespace,
        ' and registers the full schema in the caller's set.
        Dim ds As ims25760AcEPayServiceStoreDM = New ims25760AcEPayServiceStoreDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Builds a fresh instance only to get its schema, so the result reflects the layout from
        ' InitClass and not any runtime changes to a particular set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the target set already holds schemas for the same namespace, each one is compared
        ' byte for byte with this schema, to avoid adding an identical copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This schema is written to s1 once, outside the loop, and each candidate is
                ' written to s2 for comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 before each candidate so the previous schema's bytes do not
                    ' remain and distort the length check.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Unequal lengths rule out a match immediately, so the byte loop only runs for
                    ' same-size schemas.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams one byte at a time and stops at the first
                        ' differing pair. For two 500-byte schemas that differ at index 10,
                        ' reading that pair leaves s1.Position at 11, so the check below fails.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means the loop never stopped early. The candidate
                        ' counts as identical, and the type is returned without adding a duplicate
                        ' schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed whether the loop returned a match or threw, since
                ' the Return inside the Try still runs this Finally block.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent from the set or no registered schema matched byte
        ' for byte. The schema is added and the wildcard type returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcEPayServiceStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcEPayServiceStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcEPayServiceStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEPayServiceStoreRow)
        
        ''' <summary>
        ''' Cached column for the table's primary key. It is non-null, unique and limited to 20
        ''' characters, and FindByAcEPayServiceStoreMID searches on it.
        ''' </summary>
        Private columnAcEPayServiceStoreMID As Global.System.Data.DataColumn
        
        Private columnAcEPayServiceStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcTerminalID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnMerchantID As Global.System.Data.DataColumn
        
        Private columnMerchantTerminalID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds a Byte() column, so it has no MaxLength. Unlike HostCertificateFile, it is marked
        ''' non-null.
        ''' </summary>
        Private columnCertificateFile As Global.System.Data.DataColumn
        
        Private columnCertificateFileName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached column for a string that may be DBNull and is limited to 1024 characters. The row
        ''' getter wraps reads in a StrongTypingException when it is null.
        ''' </summary>
        Private columnCertificatePassword As Global.System.Data.DataColumn
        
        Private columnIsSandBox As Global.System.Data.DataColumn
        
        Private columnServiceUrlSandbox As Global.System.Data.DataColumn
        
        Private columnServiceUrlProduction As Global.System.Data.DataColumn
        
        Private columnHostCertificateFile As Global.System.Data.DataColumn
        
        Private columnHostCertificateFileName As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only Integer column in the table. It is non-null and, being numeric, has no length
        ''' limit.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This column and AcEPayServiceStoreDID get no caption, length limit or null rule in
        ''' InitClass, so both accept DBNull and strings of any length.
        ''' </summary>
        Private columnAcEPayServiceStoreID As Global.System.Data.DataColumn
        
        Private columnAcEPayServiceStoreDID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass because the owning set's InitVars and the XML paths
            ' locate the table by exactly this name.
            Me.TableName = "AcEPayServiceStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used when rebuilding from an untyped schema table. It copies the name, prefix and
            ' capacity, but creates no columns; the caller's Merge supplies them.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set explicitly only when the source table
            ' differs from its DataSet. Otherwise this table keeps inheriting them from whichever
            ' set it joins. The source table must belong to a DataSet, since its DataSet is read
            ' here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than by reference, so two
            ' distinct CultureInfo objects for the same culture count as equal.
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
            ' The base constructor restores columns and rows from the serialization info. InitVars
            ' then binds the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEPayServiceStoreMIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns its cached field directly. The value is Nothing if
                ' InitVars ran on a table lacking that column name, and row properties that use it
                ' would then fail.
                Return Me.columnAcEPayServiceStoreMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEPayServiceStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEPayServiceStoreDesc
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
        Public ReadOnly Property AcTerminalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTerminalID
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
        Public ReadOnly Property MerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantTerminalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantTerminalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CertificateFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CertificateFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CertificatePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificatePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSandBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSandBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceUrlSandboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceUrlSandbox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceUrlProductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceUrlProduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HostCertificateFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostCertificateFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HostCertificateFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostCertificateFileName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEPayServiceStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEPayServiceStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEPayServiceStoreDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEPayServiceStoreDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count is simply the number of rows in Rows, including rows marked deleted but
                ' not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEPayServiceStoreRow
            Get
                ' The index is zero-based into Rows; an index outside 0 to Count minus 1 throws
                ' from the row collection. The cast holds because NewRowFromBuilder makes every
                ' row typed.
                Return CType(Me.Rows(index),AcEPayServiceStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEPayServiceStoreRowChanging As AcEPayServiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEPayServiceStoreRowChanged As AcEPayServiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEPayServiceStoreRowDeleting As AcEPayServiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEPayServiceStoreRowDeleted As AcEPayServiceStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEPayServiceStoreRow(ByVal row As AcEPayServiceStoreRow)
            ' The row must come from this table's NewAcEPayServiceStoreRow and not already be
            ' attached. Adding checks the key and non-null rules, and a duplicate
            ' AcEPayServiceStoreMID throws ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEPayServiceStoreRow( _
                    ByVal AcEPayServiceStoreMID As String,  _
                    ByVal AcEPayServiceStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal IsActive As String,  _
                    ByVal MerchantID As String,  _
                    ByVal MerchantTerminalID As String,  _
                    ByVal CertificateFile() As Byte,  _
                    ByVal CertificateFileName As String,  _
                    ByVal CertificatePassword As String,  _
                    ByVal IsSandBox As String,  _
                    ByVal ServiceUrlSandbox As String,  _
                    ByVal ServiceUrlProduction As String,  _
                    ByVal HostCertificateFile() As Byte,  _
                    ByVal HostCertificateFileName As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcEPayServiceStoreID As String,  _
                    ByVal AcEPayServiceStoreDID As String) As AcEPayServiceStoreRow
            ' Creates a detached typed row through NewRow, which reaches NewRowFromBuilder, so the
            ' cast holds.
            Dim rowAcEPayServiceStoreRow As AcEPayServiceStoreRow = CType(Me.NewRow,AcEPayServiceStoreRow)
            ' The values must appear in the same order as the columns added in InitClass, since
            ' ItemArray assigns by position. For example, Stamp is the 21st entry, matching the
            ' 21st column added, and AcEPayServiceStoreDID is the 24th and last.
            Dim columnValuesArray() As Object = New Object() {AcEPayServiceStoreMID, AcEPayServiceStoreDesc, AcCompanyID, AcLocationID, AcTerminalID, IsActive, MerchantID, MerchantTerminalID, CertificateFile, CertificateFileName, CertificatePassword, IsSandBox, ServiceUrlSandbox, ServiceUrlProduction, HostCertificateFile, HostCertificateFileName, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc, AcEPayServiceStoreID, AcEPayServiceStoreDID}
            ' Setting ItemArray converts and checks each value against its column. A 21-character
            ' AcEPayServiceStoreMID, for example, exceeds MaxLength 20 and throws
            ' ArgumentException before anything is added.
            rowAcEPayServiceStoreRow.ItemArray = columnValuesArray
            ' The row is attached only after all values are set, so the unique key and non-null
            ' rules are checked once on the complete row.
            Me.Rows.Add(rowAcEPayServiceStoreRow)
            Return rowAcEPayServiceStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEPayServiceStoreMID(ByVal AcEPayServiceStoreMID As String) As AcEPayServiceStoreRow
            ' Searches by primary key, which exists because the constraint on
            ' AcEPayServiceStoreMID is created as a primary key. Returns Nothing when no row has
            ' that value, and string comparison follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {AcEPayServiceStoreMID}),AcEPayServiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows. InitVars then binds the clone's
            ' column fields to its own columns instead of leaving them unset.
            Dim cln As AcEPayServiceStoreDataTable = CType(MyBase.Clone,AcEPayServiceStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base calls this when it needs a new empty table of the same type, as in Clone,
            ' so copies stay typed. The instance comes from the public constructor with all
            ' columns already built.
            Return New AcEPayServiceStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A name missing from the current column set leaves its
            ' field Nothing rather than throwing, so any mismatch only shows up when a row
            ' property uses that column.
            Me.columnAcEPayServiceStoreMID = MyBase.Columns("AcEPayServiceStoreMID")
            Me.columnAcEPayServiceStoreDesc = MyBase.Columns("AcEPayServiceStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcTerminalID = MyBase.Columns("AcTerminalID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnMerchantID = MyBase.Columns("MerchantID")
            Me.columnMerchantTerminalID = MyBase.Columns("MerchantTerminalID")
            Me.columnCertificateFile = MyBase.Columns("CertificateFile")
            Me.columnCertificateFileName = MyBase.Columns("CertificateFileName")
            Me.columnCertificatePassword = MyBase.Columns("CertificatePassword")
            Me.columnIsSandBox = MyBase.Columns("IsSandBox")
            Me.columnServiceUrlSandbox = MyBase.Columns("ServiceUrlSandbox")
            Me.columnServiceUrlProduction = MyBase.Columns("ServiceUrlProduction")
            Me.columnHostCertificateFile = MyBase.Columns("HostCertificateFile")
            Me.columnHostCertificateFileName = MyBase.Columns("HostCertificateFileName")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcEPayServiceStoreID = MyBase.Columns("AcEPayServiceStoreID")
            Me.columnAcEPayServiceStoreDID = MyBase.Columns("AcEPayServiceStoreDID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes their ordinals. The value array in
            ' AddAcEPayServiceStoreRow relies on that order, so both lists must change together.
            Me.columnAcEPayServiceStoreMID = New Global.System.Data.DataColumn("AcEPayServiceStoreMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEPayServiceStoreMID)
            Me.columnAcEPayServiceStoreDesc = New Global.System.Data.DataColumn("AcEPayServiceStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEPayServiceStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcTerminalID = New Global.System.Data.DataColumn("AcTerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTerminalID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnMerchantID = New Global.System.Data.DataColumn("MerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantID)
            Me.columnMerchantTerminalID = New Global.System.Data.DataColumn("MerchantTerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantTerminalID)
            ' CertificateFile stores raw bytes as a Byte() column, so it takes no MaxLength, and
            ' the row property returns the array held in the row.
            Me.columnCertificateFile = New Global.System.Data.DataColumn("CertificateFile", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateFile)
            Me.columnCertificateFileName = New Global.System.Data.DataColumn("CertificateFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateFileName)
            Me.columnCertificatePassword = New Global.System.Data.DataColumn("CertificatePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificatePassword)
            Me.columnIsSandBox = New Global.System.Data.DataColumn("IsSandBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSandBox)
            Me.columnServiceUrlSandbox = New Global.System.Data.DataColumn("ServiceUrlSandbox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceUrlSandbox)
            Me.columnServiceUrlProduction = New Global.System.Data.DataColumn("ServiceUrlProduction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceUrlProduction)
            Me.columnHostCertificateFile = New Global.System.Data.DataColumn("HostCertificateFile", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostCertificateFile)
            Me.columnHostCertificateFileName = New Global.System.Data.DataColumn("HostCertificateFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostCertificateFileName)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are Date columns; the row properties cast stored values
            ' straight to Date.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is an Integer column. The row property casts its value directly, so a DBNull
            ' would raise InvalidCastException there.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcEPayServiceStoreID = New Global.System.Data.DataColumn("AcEPayServiceStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEPayServiceStoreID)
            Me.columnAcEPayServiceStoreDID = New Global.System.Data.DataColumn("AcEPayServiceStoreDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEPayServiceStoreDID)
            ' The final True makes this unique constraint the table's primary key on
            ' AcEPayServiceStoreMID alone, which is what Rows.Find in FindByAcEPayServiceStoreMID
            ' needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEPayServiceStore", New Global.System.Data.DataColumn() {Me.columnAcEPayServiceStoreMID}, true))
            ' These key-column settings agree with the constraint above: the value may not be
            ' DBNull and must be unique, and with EnforceConstraints on, violations throw on add
            ' or change.
            Me.columnAcEPayServiceStoreMID.AllowDBNull = false
            Me.columnAcEPayServiceStoreMID.Unique = true
            Me.columnAcEPayServiceStoreMID.Caption = "Store ID"
            ' String lengths above MaxLength are rejected on assignment. Identifier columns here
            ' take at most 20 characters, descriptions 100, file names 256 and URLs 512.
            Me.columnAcEPayServiceStoreMID.MaxLength = 20
            Me.columnAcEPayServiceStoreDesc.AllowDBNull = false
            Me.columnAcEPayServiceStoreDesc.Caption = "Description"
            Me.columnAcEPayServiceStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcTerminalID.AllowDBNull = false
            Me.columnAcTerminalID.Caption = "POS Terminal ID"
            Me.columnAcTerminalID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            ' IsActive and IsSandBox are string columns limited to one character rather than
            ' Boolean columns, so callers store a single-character code in each.
            Me.columnIsActive.MaxLength = 1
            Me.columnMerchantID.AllowDBNull = false
            Me.columnMerchantID.Caption = "Merchant ID"
            Me.columnMerchantID.MaxLength = 20
            Me.columnMerchantTerminalID.AllowDBNull = false
            Me.columnMerchantTerminalID.Caption = "Merchant Terminal Code"
            Me.columnMerchantTerminalID.MaxLength = 20
            ' The certificate bytes are required in every row, while the host certificate bytes
            ' and both file names may be DBNull.
            Me.columnCertificateFile.AllowDBNull = false
            Me.columnCertificateFile.Caption = "Certificate File"
            ' CertificateFileName is not marked non-null, so it accepts DBNull. Its row getter
            ' therefore turns a null read into StrongTypingException, and
            ' IsCertificateFileNameNull exists to check first.
            Me.columnCertificateFileName.Caption = "Certificate File (PEM)"
            Me.columnCertificateFileName.MaxLength = 256
            Me.columnCertificatePassword.Caption = "Certificate Password"
            ' The password column allows up to 1024 characters and may be DBNull, handled through
            ' IsCertificatePasswordNull and SetCertificatePasswordNull.
            Me.columnCertificatePassword.MaxLength = 1024
            Me.columnIsSandBox.AllowDBNull = false
            Me.columnIsSandBox.Caption = "Is Sand Box"
            Me.columnIsSandBox.MaxLength = 1
            ' Both service URL columns are required, whatever the IsSandBox value, so a row needs
            ' sandbox and production URLs alike.
            Me.columnServiceUrlSandbox.AllowDBNull = false
            Me.columnServiceUrlSandbox.Caption = "Service Url (Sandbox)"
            Me.columnServiceUrlSandbox.MaxLength = 512
            Me.columnServiceUrlProduction.AllowDBNull = false
            Me.columnServiceUrlProduction.Caption = "Service Url (Production)"
            Me.columnServiceUrlProduction.MaxLength = 512
            ' HostCertificateFile gets only a caption. It stays nullable, which is why its row
            ' getter is wrapped and has Is and Set null helpers.
            Me.columnHostCertificateFile.Caption = "Host Certificate File"
            Me.columnHostCertificateFileName.Caption = "Host Certificate File (CRT)"
            Me.columnHostCertificateFileName.MaxLength = 256
            ' The audit columns CreateBy, CreateDate, EditBy and EditDate are all non-null, so a
            ' new row needs every one of them before it can be added.
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required but gets no caption, so its display name remains the column name.
            Me.columnStamp.AllowDBNull = false
            ' AcLocationDesc is required and limited to 100 characters. AcEPayServiceStoreID and
            ' AcEPayServiceStoreDID receive no settings after it, so both remain nullable.
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEPayServiceStoreRow() As AcEPayServiceStoreRow
            ' Returns a detached row whose columns hold their defaults; with no defaults set here,
            ' that is DBNull. The row joins the table only through AddAcEPayServiceStoreRow or
            ' Rows.Add.
            Return CType(Me.NewRow,AcEPayServiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory. Returning the typed row here is what makes every
            ' cast to AcEPayServiceStoreRow in this file succeed.
            Return New AcEPayServiceStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table produces, so internal row arrays it
            ' creates are of the typed class.
            Return GetType(AcEPayServiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so untyped DataTable listeners see the change before the
            ' typed AcEPayServiceStoreRowChanged event fires. The cast holds because every row
            ' here is typed.
            MyBase.OnRowChanged(e)
            RaiseEvent AcEPayServiceStoreRowChanged(Me, New AcEPayServiceStoreRowChangeEvent(CType(e.Row,AcEPayServiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before a change is applied. An exception thrown by a handler propagates out
            ' of the triggering row operation.
            RaiseEvent AcEPayServiceStoreRowChanging(Me, New AcEPayServiceStoreRowChangeEvent(CType(e.Row,AcEPayServiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Fires after deletion. The row is then in the Deleted state, so reading its current
            ' values from a handler throws.
            RaiseEvent AcEPayServiceStoreRowDeleted(Me, New AcEPayServiceStoreRowChangeEvent(CType(e.Row,AcEPayServiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Fires before deletion while the row values are still readable, after the base raises
            ' its own RowDeleting.
            RaiseEvent AcEPayServiceStoreRowDeleting(Me, New AcEPayServiceStoreRowChangeEvent(CType(e.Row,AcEPayServiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEPayServiceStoreRow(ByVal row As AcEPayServiceStoreRow)
            ' Rows.Remove takes the row out of the table entirely rather than marking it deleted,
            ' so it will not appear as a deletion in a later GetChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider named in the table's XmlSchemaProvider attribute. It describes the
            ' table as a sequence of two wildcard elements with two fixed attributes, then
            ' registers the owning set's schema in the caller's set as GetTypedDataSetSchema does.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25760AcEPayServiceStoreDM = New ims25760AcEPayServiceStoreDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, which is where an
            ' inline schema block would appear.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue makes the schema wildcard optional
            ' and unbounded, and Lax processing validates only elements whose declarations are
            ' known.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard is in the diffgram namespace and must occur at least once, since
            ' the table's data is carried in that format.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes pin the table's namespace and its type name
            ' AcEPayServiceStoreDataTable, so readers of the schema can tell which typed table it
            ' describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcEPayServiceStoreDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema comes from a fresh owning set, so it covers the whole set and not just
            ' this table, and it is deduplicated the same way as in GetTypedDataSetSchema.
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
                        ' s2 is truncated before each candidate schema is written, so an earlier
                        ' longer schema leaves no trailing bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte pairs until the first mismatch. An identical
                            ' same-length schema leaves s1 at its end, and the type is returned
                            ' without adding the schema again.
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
            ' Adds the schema when no same-namespace schema matched, then returns the table's type
            ' description.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcEPayServiceStoreRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, used by each property to reach its column objects without looking
        ''' them up by name.
        ''' </summary>
        Private tableAcEPayServiceStore As AcEPayServiceStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the base constructor from the builder, and the cast succeeds
            ' because only the typed table's NewRowFromBuilder creates these rows.
            Me.tableAcEPayServiceStore = CType(Me.Table,AcEPayServiceStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEPayServiceStoreMID() As String
            Get
                ' Non-null columns are read with a plain CType. A DBNull value, such as on a fresh
                ' row before assignment, surfaces as InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreMIDColumn),String)
            End Get
            Set
                ' Assigning runs the column checks, so a value longer than 20 characters throws. A
                ' duplicate key is rejected once the row is in the table and constraints are
                ' enforced.
                Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEPayServiceStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTerminalID() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.AcTerminalIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcTerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantID() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.MerchantIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.MerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantTerminalID() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.MerchantTerminalIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.MerchantTerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificateFile() As Byte()
            Get
                ' Returns the Byte() stored in the row for CertificateFile.
                Return CType(Me(Me.tableAcEPayServiceStore.CertificateFileColumn),Byte())
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.CertificateFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificateFileName() As String
            Get
                Try 
                    ' Nullable columns wrap the cast. DBNull cannot be cast to String, so the
                    ' InvalidCastException is turned into StrongTypingException, keeping the
                    ' original as the inner exception.
                    Return CType(Me(Me.tableAcEPayServiceStore.CertificateFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificateFileName' in table 'AcEPayServiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.CertificateFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificatePassword() As String
            Get
                Try 
                    ' A DBNull password read fails the same way; callers check
                    ' IsCertificatePasswordNull before reading.
                    Return CType(Me(Me.tableAcEPayServiceStore.CertificatePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificatePassword' in table 'AcEPayServiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.CertificatePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSandBox() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.IsSandBoxColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.IsSandBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceUrlSandbox() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.ServiceUrlSandboxColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.ServiceUrlSandboxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceUrlProduction() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.ServiceUrlProductionColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.ServiceUrlProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HostCertificateFile() As Byte()
            Get
                Try 
                    ' The host certificate bytes may be DBNull, and reading them then throws
                    ' StrongTypingException. IsHostCertificateFileNull tells callers beforehand.
                    Return CType(Me(Me.tableAcEPayServiceStore.HostCertificateFileColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostCertificateFile' in table 'AcEPayServiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.HostCertificateFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HostCertificateFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEPayServiceStore.HostCertificateFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostCertificateFileName' in table 'AcEPayServiceStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.HostCertificateFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                ' CreateDate is a non-null Date column, so the direct cast only fails if the row
                ' holds DBNull, as on a fresh row before assignment.
                Return CType(Me(Me.tableAcEPayServiceStore.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is read with a direct cast to Integer. It is non-null, so there is no Is
                ' or Set null pair for it.
                Return CType(Me(Me.tableAcEPayServiceStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcEPayServiceStore.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEPayServiceStoreID() As String
            Get
                Try 
                    ' AcEPayServiceStoreID has no constraints in InitClass, so DBNull is a normal
                    ' value here and is reported through StrongTypingException.
                    Return CType(Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEPayServiceStoreID' in table 'AcEPayServiceStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEPayServiceStoreDID() As String
            Get
                Try 
                    ' Same pattern for AcEPayServiceStoreDID. Callers use
                    ' IsAcEPayServiceStoreDIDNull to avoid the exception.
                    Return CType(Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreDIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEPayServiceStoreDID' in table 'AcEPayServiceStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCertificateFileNameNull() As Boolean
            ' Tests the stored value against DBNull through the cached column, without casting.
            ' Callers can guard the throwing CertificateFileName getter with it.
            Return Me.IsNull(Me.tableAcEPayServiceStore.CertificateFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCertificateFileNameNull()
            ' Writes DBNull as the column value. Set null helpers exist only for the six nullable
            ' columns; writing DBNull to a required column is rejected by its AllowDBNull rule.
            Me(Me.tableAcEPayServiceStore.CertificateFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCertificatePasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcEPayServiceStore.CertificatePasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCertificatePasswordNull()
            Me(Me.tableAcEPayServiceStore.CertificatePasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHostCertificateFileNull() As Boolean
            ' Checks the nullable host certificate bytes without going through the throwing
            ' HostCertificateFile getter.
            Return Me.IsNull(Me.tableAcEPayServiceStore.HostCertificateFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHostCertificateFileNull()
            Me(Me.tableAcEPayServiceStore.HostCertificateFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHostCertificateFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcEPayServiceStore.HostCertificateFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHostCertificateFileNameNull()
            Me(Me.tableAcEPayServiceStore.HostCertificateFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEPayServiceStoreIDNull() As Boolean
            ' Checks AcEPayServiceStoreID, which InitClass leaves nullable.
            Return Me.IsNull(Me.tableAcEPayServiceStore.AcEPayServiceStoreIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEPayServiceStoreIDNull()
            Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEPayServiceStoreDIDNull() As Boolean
            ' Same check for AcEPayServiceStoreDID, the last of the six nullable columns.
            Return Me.IsNull(Me.tableAcEPayServiceStore.AcEPayServiceStoreDIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEPayServiceStoreDIDNull()
            Me(Me.tableAcEPayServiceStore.AcEPayServiceStoreDIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcEPayServiceStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row passed to the event, exposed read-only through Row. It is the same row object
        ''' the table handled, not a copy.
        ''' </summary>
        Private eventRow As AcEPayServiceStoreRow
        
        ''' <summary>
        ''' The DataRowAction passed on from the base event, such as Add, Change or Delete, telling
        ''' handlers which operation fired.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcEPayServiceStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are stored as given with no checks, and nothing in this class changes
            ' them afterwards.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcEPayServiceStoreRow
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

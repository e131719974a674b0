' Holds records of one table, keyed by a string ID, as a typed in-memory data set with typed
' table, row and row-event classes. The outer class builds the table in InitClass and keeps a
' reference to it in a field. InitVars re-reads that reference by table name after
' deserialization, cloning, XML reads or table removal. The table class defines nine columns, a
' primary-key constraint and lookup by ID, and re-raises row events with typed arguments. Shared
' schema-provider functions hand out the XML schema and add it to a schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25100AcEInvoiceGeneralBuyerTINDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25100AcEInvoiceGeneralBuyerTINDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table, read by the AcEInvoiceGeneralBuyerTIN property. It
    ''' is set by InitClass on normal construction and by InitVars everywhere else, and is Nothing
    ''' whenever no table named "AcEInvoiceGeneralBuyerTIN" is present.
    ''' </summary>
    Private tableAcEInvoiceGeneralBuyerTIN As AcEInvoiceGeneralBuyerTINDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property; the base class does not
    ''' see this value, which is why Clone copies it across by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Normal construction builds the schema directly; the handlers are attached only after
    ''' InitClass has added the table, so later changes to Tables or Relations are the only ones
    ''' that reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build so the table and its constraint are set
        ' up as one initialization step rather than checked piece by piece.
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor; the False argument keeps the base from building the schema
    ''' itself, so this body chooses how the schema is restored depending on the payload format.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the tables come from what the base constructor restored;
        ' InitVars(False) only re-reads the cached table reference, because the table's own
        ' deserialization constructor already bound its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML format the schema arrives as a string stored under the "XmlSchema" key, and
        ' it must be applied before any row data is loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is read into a scratch DataSet first, so this instance can
        ' wrap the table in its typed class before the columns arrive.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table of this name, no typed table is added, and
            ' InitVars later leaves the cached reference Nothing.
            If (Not (ds.Tables("AcEInvoiceGeneralBuyerTIN")) Is Nothing) Then
                ' The Friend table constructor copies only the name and settings, not the columns;
                ' the columns and constraint are brought in by the Merge below.
                MyBase.Tables.Add(New AcEInvoiceGeneralBuyerTINDataTable(ds.Tables("AcEInvoiceGeneralBuyerTIN")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add every column and constraint the typed table
            ' still lacks, filling the empty shell created above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The typed table now has its columns, so InitVars binds both the dataset's table
            ' field and the table's column fields by name.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema string is read straight into this instance, with no
            ' scratch copy and no InitVars call on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only now, after the schema exists on both paths, because the rows need
        ' their columns in place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, after the schema and data are loaded, matching the order
        ' used by the public constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table, or Nothing when the last InitVars call found no table with
    ''' that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEInvoiceGeneralBuyerTIN() As AcEInvoiceGeneralBuyerTINDataTable
        Get
            Return Me.tableAcEInvoiceGeneralBuyerTIN
        End Get
    End Property
    
    ''' <summary>
    ''' The override keeps the mode in a private field; InitClass sets it to IncludeSchema, and
    ''' Clone passes it on to the copy.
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
    ''' Shadows the base collection only to hide it from designer serialization; it returns the same
    ''' collection the base holds.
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
    ''' Same as Tables: hidden from the designer, and returns the base relations collection
    ''' unchanged.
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
    ''' The base DataSet calls this override when it needs the derived schema built; the table is
    ''' rebuilt through the same InitClass path as the public constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone yields an instance of this type with the structure copied, but its typed
    ''' field is not yet bound, so InitVars runs on the copy before it is returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25100AcEInvoiceGeneralBuyerTINDM = CType(MyBase.Clone,ims25100AcEInvoiceGeneralBuyerTINDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from persisting the Tables collection separately; the
    ''' schema already describes the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from persisting the Relations collection; there are no
    ''' relations in this schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads XML through the XmlReader path. If the document carries a schema, the instance is
    ''' Reset and rebuilt via a scratch DataSet and Merge, as in the deserialization constructor.
    ''' Otherwise the XML is read straight into the existing schema, and InitVars rebinds the
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and data first, so the typed table added below is
            ' the only one with that name when Merge runs.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcEInvoiceGeneralBuyerTIN")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceGeneralBuyerTINDataTable(ds.Tables("AcEInvoiceGeneralBuyerTIN")))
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
            ' Without an embedded schema the reader fills the tables this instance already has;
            ' InitVars then refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Serializes the current schema into memory and parses it back as an XmlSchema object for the
    ''' XML serializer and the schema providers below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing; without this the reader would start at the end
        ' and find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that also refreshes the table's column fields, used after Clone, XML reads and
    ''' table removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name; a missing table gives Nothing. A table of that name that is not
    ''' the typed class makes the CType cast throw.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcEInvoiceGeneralBuyerTIN = CType(MyBase.Tables("AcEInvoiceGeneralBuyerTIN"),AcEInvoiceGeneralBuyerTINDataTable)
        ' With initTable False the table's column fields are left as they are; the binary
        ' deserialization path relies on the table having bound them itself.
        If (initTable = true) Then
            If (Not (Me.tableAcEInvoiceGeneralBuyerTIN) Is Nothing) Then
                Me.tableAcEInvoiceGeneralBuyerTIN.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema from scratch. EnforceConstraints is True, so the primary key on the ID
    ''' column and the non-null rules are checked as rows are added or changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25100AcEInvoiceGeneralBuyerTINDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor creates all nine columns and the key constraint before the table
        ' joins the dataset.
        Me.tableAcEInvoiceGeneralBuyerTIN = New AcEInvoiceGeneralBuyerTINDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceGeneralBuyerTIN)
    End Sub
    
    ''' <summary>
    ''' Returning False stops the designer from persisting the table property on its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceGeneralBuyerTIN() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to removals. For example, after Tables.Remove("AcEInvoiceGeneralBuyerTIN"),
    ''' InitVars finds no such table and sets the cached field to Nothing, so the property no longer
    ''' points at a detached table. Add and Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute. It returns a complex type holding one wildcard
    ''' element in the dataset's namespace, and adds the full dataset schema to xs unless xs already
    ''' has an identical one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is created only to read its namespace and produce its schema.
        Dim ds As ims25100AcEInvoiceGeneralBuyerTINDM = New ims25100AcEInvoiceGeneralBuyerTINDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only a schema already registered under the same target namespace can be a duplicate, so
        ' the byte comparison runs only when xs contains that namespace.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This dataset's schema is written once into s1; each candidate is rewritten into
                ' s2, after SetLength(0) empties the previous one.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a quick first test before the byte scan. For example, if
                    ' both are 500 bytes and all match, s1.Position reaches 500 and the existing
                    ' schema is reused. If the 37th byte differs, the scan stops with Position at
                    ' 37 and the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both ReadByte calls advance their streams together, so the positions
                        ' stay aligned until the first mismatch or the end of s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return when a match is found.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no registered schema matched byte for byte, or when the namespace was
        ' absent, so the dataset schema is added exactly here.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the four typed row events of the table class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcEInvoiceGeneralBuyerTINRowChangeEventHandler(ByVal sender As Object, ByVal e As AcEInvoiceGeneralBuyerTINRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcEInvoiceGeneralBuyerTINDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceGeneralBuyerTINRow)
        
        ''' <summary>
        ''' Each column field is set twice over a table's life: by InitClass when the table is
        ''' built, and by InitVars when it is looked up by name after cloning or deserialization. A
        ''' column missing by name leaves its field Nothing.
        ''' </summary>
        Private columnAcEInvoiceGeneralBuyerTINID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceGeneralBuyerTINDesc As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the table carries its final name while its columns
        ''' and constraint are created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcEInvoiceGeneralBuyerTIN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a plain table read from XML. It copies case sensitivity, locale and namespace only
        ''' when they differ from the source table's DataSet, so values inherited from the dataset
        ''' are not fixed on the table. No columns are created here; the caller fills them through
        ''' Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, since table.DataSet is read without a
            ' null check; both callers pass a table from the scratch DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal.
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
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceGeneralBuyerTINIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceGeneralBuyerTINID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceGeneralBuyerTINDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceGeneralBuyerTINDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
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
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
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
        ''' Index bounds follow the Rows collection; the cast succeeds because NewRowFromBuilder
        ''' makes every row of this table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEInvoiceGeneralBuyerTINRow
            Get
                Return CType(Me.Rows(index),AcEInvoiceGeneralBuyerTINRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, carrying the typed row and the
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceGeneralBuyerTINRowChanging As AcEInvoiceGeneralBuyerTINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceGeneralBuyerTINRowChanged As AcEInvoiceGeneralBuyerTINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceGeneralBuyerTINRowDeleting As AcEInvoiceGeneralBuyerTINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceGeneralBuyerTINRowDeleted As AcEInvoiceGeneralBuyerTINRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was made by NewAcEInvoiceGeneralBuyerTINRow and filled by the caller;
        ''' constraint checks happen here, when the row joins the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEInvoiceGeneralBuyerTINRow(ByVal row As AcEInvoiceGeneralBuyerTINRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the array order must match the column order in
        ''' InitClass: ID, description, remark, active flag, creator, create date, editor, edit
        ''' date, stamp. Because the date parameters are Date values, this overload always stores a
        ''' date in both date columns. To leave one null, build the row with
        ''' NewAcEInvoiceGeneralBuyerTINRow and call SetCreateDateNull or SetEditDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceGeneralBuyerTINRow(ByVal AcEInvoiceGeneralBuyerTINID As String, ByVal AcEInvoiceGeneralBuyerTINDesc As String, ByVal Remark As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcEInvoiceGeneralBuyerTINRow
            Dim rowAcEInvoiceGeneralBuyerTINRow As AcEInvoiceGeneralBuyerTINRow = CType(Me.NewRow,AcEInvoiceGeneralBuyerTINRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceGeneralBuyerTINID, AcEInvoiceGeneralBuyerTINDesc, Remark, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcEInvoiceGeneralBuyerTINRow.ItemArray = columnValuesArray
            ' Adding checks the constraints: a duplicate ID, a null in a non-null column, or an ID
            ' longer than 20 characters throws, and the row is not added.
            Me.Rows.Add(rowAcEInvoiceGeneralBuyerTINRow)
            Return rowAcEInvoiceGeneralBuyerTINRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key set up in InitClass; it returns Nothing when no row has that ID.
        ''' Whether letter case counts depends on the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceGeneralBuyerTINID(ByVal AcEInvoiceGeneralBuyerTINID As String) As AcEInvoiceGeneralBuyerTINRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceGeneralBuyerTINID}),AcEInvoiceGeneralBuyerTINRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure without rows; InitVars binds the copy's column
        ''' fields, which would otherwise stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceGeneralBuyerTINDataTable = CType(MyBase.Clone,AcEInvoiceGeneralBuyerTINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh table of the same kind, for example in
        ''' Clone, so the copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceGeneralBuyerTINDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. It has to run whenever the columns were created by
        ''' something other than InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceGeneralBuyerTINID = MyBase.Columns("AcEInvoiceGeneralBuyerTINID")
            Me.columnAcEInvoiceGeneralBuyerTINDesc = MyBase.Columns("AcEInvoiceGeneralBuyerTINDesc")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the column positions that ItemArray in
        ''' AddAcEInvoiceGeneralBuyerTINRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEInvoiceGeneralBuyerTINID = New Global.System.Data.DataColumn("AcEInvoiceGeneralBuyerTINID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceGeneralBuyerTINID)
            Me.columnAcEInvoiceGeneralBuyerTINDesc = New Global.System.Data.DataColumn("AcEInvoiceGeneralBuyerTINDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceGeneralBuyerTINDesc)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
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
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what Rows.Find in FindByAcEInvoiceGeneralBuyerTINID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEInvoiceGeneralBuyerTIN", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceGeneralBuyerTINID}, true))
            ' ID, description, active flag and stamp reject null; remark, creator, editor and both
            ' dates accept it, which is why only those have IsNull and SetNull helpers on the row.
            Me.columnAcEInvoiceGeneralBuyerTINID.AllowDBNull = false
            Me.columnAcEInvoiceGeneralBuyerTINID.Unique = true
            Me.columnAcEInvoiceGeneralBuyerTINID.Caption = "E-Invoice General Buyer TIN"
            ' MaxLength makes the column reject longer strings when a value is set: 20 characters
            ' for the ID, 100 for the description and one for the active flag. Remark has no limit
            ' here.
            Me.columnAcEInvoiceGeneralBuyerTINID.MaxLength = 20
            Me.columnAcEInvoiceGeneralBuyerTINDesc.AllowDBNull = false
            Me.columnAcEInvoiceGeneralBuyerTINDesc.Caption = "Description"
            Me.columnAcEInvoiceGeneralBuyerTINDesc.MaxLength = 100
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp has no default value, so a row must get a stamp before it is added, or the
            ' non-null rule rejects it.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not part of the table until
        ''' passed to AddAcEInvoiceGeneralBuyerTINRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEInvoiceGeneralBuyerTINRow() As AcEInvoiceGeneralBuyerTINRow
            Return CType(Me.NewRow,AcEInvoiceGeneralBuyerTINRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this factory, which is how every row of this table becomes the
        ''' typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEInvoiceGeneralBuyerTINRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table uses, matching the factory above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEInvoiceGeneralBuyerTINRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first; the typed event fires only when a handler is attached, as
        ''' the check on the implicit event field shows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceGeneralBuyerTINRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceGeneralBuyerTINRowChanged(Me, New AcEInvoiceGeneralBuyerTINRowChangeEvent(CType(e.Row,AcEInvoiceGeneralBuyerTINRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied, so a handler that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceGeneralBuyerTINRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceGeneralBuyerTINRowChanging(Me, New AcEInvoiceGeneralBuyerTINRowChangeEvent(CType(e.Row,AcEInvoiceGeneralBuyerTINRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row is marked Deleted; its current values can no longer be read at that
        ''' point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEInvoiceGeneralBuyerTINRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceGeneralBuyerTINRowDeleted(Me, New AcEInvoiceGeneralBuyerTINRowChangeEvent(CType(e.Row,AcEInvoiceGeneralBuyerTINRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEInvoiceGeneralBuyerTINRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceGeneralBuyerTINRowDeleting(Me, New AcEInvoiceGeneralBuyerTINRowChangeEvent(CType(e.Row,AcEInvoiceGeneralBuyerTINRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection altogether, so unlike marking it Deleted, the
        ''' removal is not kept as a pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEInvoiceGeneralBuyerTINRow(ByVal row As AcEInvoiceGeneralBuyerTINRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table on its own. Its type allows any number of schema elements
        ''' (MinOccurs 0, MaxOccurs unbounded via Decimal.MaxValue) followed by one required
        ''' diffgram element, both processed laxly. Two fixed attributes record the namespace and
        ''' the table type name. The dataset schema is added to xs with the same duplicate check as
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25100AcEInvoiceGeneralBuyerTINDM = New ims25100AcEInvoiceGeneralBuyerTINDM()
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
            attribute2.FixedValue = "AcEInvoiceGeneralBuyerTINDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema set is searched by target namespace, and each candidate is compared byte
            ' for byte with this schema, as in the dataset-level provider.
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
            ' Reached only when no identical schema was found, so the dataset schema is added once
            ' per distinct content.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcEInvoiceGeneralBuyerTINRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once so each property accessor can reach its column
        ''' objects without casting Me.Table again.
        ''' </summary>
        Private tableAcEInvoiceGeneralBuyerTIN As AcEInvoiceGeneralBuyerTINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcEInvoiceGeneralBuyerTIN = CType(Me.Table,AcEInvoiceGeneralBuyerTINDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull guard because the column rejects null; on a new row whose ID was never set,
        ''' the cast error reaches the caller unwrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceGeneralBuyerTINID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.AcEInvoiceGeneralBuyerTINIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.AcEInvoiceGeneralBuyerTINIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceGeneralBuyerTINDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.AcEInvoiceGeneralBuyerTINDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.AcEInvoiceGeneralBuyerTINDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remark may be null. Reading a null value turns the cast failure into a
        ''' StrongTypingException, so callers should check IsRemarkNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcEInvoiceGeneralBuyerTIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.RemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-null single-character flag, limited by the column's MaxLength of 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable like Remark; check IsCreateByNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcEInvoiceGeneralBuyerTIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so null can only be stored through SetCreateDateNull, and it must
        ''' be tested with IsCreateDateNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcEInvoiceGeneralBuyerTIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, up to 20 characters; reading a null value throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcEInvoiceGeneralBuyerTIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same null rules as CreateDate, with IsEditDateNull and SetEditDateNull as its helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcEInvoiceGeneralBuyerTIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-null integer without a default; reading it needs no guard once the row has been
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceGeneralBuyerTIN.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceGeneralBuyerTIN.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the stored value is DBNull; it is the safe test before reading the Remark
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceGeneralBuyerTIN.RemarkColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull explicitly, which is what IsRemarkNull later detects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarkNull()
            Me(Me.tableAcEInvoiceGeneralBuyerTIN.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceGeneralBuyerTIN.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Clears the creator to DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcEInvoiceGeneralBuyerTIN.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceGeneralBuyerTIN.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' The only way to null the create date, since the property setter takes a Date value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcEInvoiceGeneralBuyerTIN.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceGeneralBuyerTIN.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Clears the editor to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcEInvoiceGeneralBuyerTIN.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceGeneralBuyerTIN.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' The only way to null the edit date, for the same reason as SetCreateDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcEInvoiceGeneralBuyerTIN.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcEInvoiceGeneralBuyerTINRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event concerns, taken from the base event arguments by the table's
        ''' On... overrides.
        ''' </summary>
        Private eventRow As AcEInvoiceGeneralBuyerTINRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's event overrides after the base handling has run; it holds both
        ''' values unchanged for handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcEInvoiceGeneralBuyerTINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row object itself, not a copy, so changes made by a handler go straight to the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcEInvoiceGeneralBuyerTINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets one handler tell apart the kinds of change it is called for.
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

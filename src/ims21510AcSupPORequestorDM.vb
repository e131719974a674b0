' Holds requestor records in a typed DataSet with one table of ten columns keyed by a string ID,
' plus nested typed table, row and row-event classes. Construction runs InitClass on the DataSet
' and on the table to build the columns and the primary-key constraint. InitVars rebinds the
' cached table and column fields by name whenever the schema is rebuilt by deserialization,
' cloning, XML reading or table removal. Typed row properties read and write cells through the
' column fields cached on the table, so those fields must be bound before rows are used. Base row
' events are re-raised as typed events, and two schema-provider functions supply XML schemas.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21510AcSupPORequestorDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims21510AcSupPORequestorDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it on construction and InitVars
    ''' refreshes it after any schema change. It can be Nothing when a deserialized or read schema
    ''' has no table named AcSupPORequestor, and the AcSupPORequestor property then returns Nothing.
    ''' </summary>
    Private tableAcSupPORequestor As AcSupPORequestorDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns the same value again, and Clone copies it to the new
    ''' instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup through the DataSet's ISupportInitialize
        ' contract, so the table and its constraint are added as one initialisation step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, so the initial Add
        ' does not reach SchemaChanged. SchemaChanged ignores adds anyway and only reacts to
        ' removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument tells the base constructor not to build the schema itself, so this
        ' constructor can choose between the binary and the XML restore paths below.
        MyBase.New(info, context, false)
        ' In the binary form the base has already restored the tables, and each typed table's own
        ' deserialization constructor has called its InitVars. So only the DataSet's table field
        ' needs rebinding, which is why InitVars is called with False.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path expects the schema text under the key "XmlSchema". Both branches below
        ' parse it with an XmlTextReader over a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is parsed into a scratch DataSet first, so that the typed
        ' table can be inserted before Merge copies columns and rows. Otherwise the schema text is
        ' read straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table of this name, no typed shell is added. Merge then brings
            ' in whatever tables the scratch DataSet has as plain DataTables, and InitVars leaves
            ' the table field as Nothing.
            If (Not (ds.Tables("AcSupPORequestor")) Is Nothing) Then
                ' The copy constructor transfers only table-level settings, with no columns. The
                ' empty typed shell must be in Tables before Merge, so that Merge fills it rather
                ' than adding a plain DataTable under the same name.
                MyBase.Tables.Add(New AcSupPORequestorDataTable(ds.Tables("AcSupPORequestor")))
            End If
            ' DataSet-level settings are copied from the scratch DataSet so this instance takes
            ' the name, namespace, locale and case rules recorded in the schema instead of the
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, Merge adds the columns and
            ' constraints that the typed shell lacks and brings across any rows from the scratch
            ' DataSet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This call passes initTable True, so the table's column fields are bound now that
            ' Merge has created the columns.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read from the SerializationInfo only here, after the schema exists. Loading
        ' it earlier would leave no columns for the values to land in.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, removal handling is attached last, so the table additions
        ' made while rebuilding the schema are not seen by SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupPORequestor() As AcSupPORequestorDataTable
        Get
            Return Me.tableAcSupPORequestor
        End Get
    End Property
    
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
            Return MyBase.Tables
        End Get
    End Property
    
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
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new instance of this type. InitVars then points
        ' that instance's cached table and column fields at the tables in its own Tables
        ' collection.
        Dim cln As ims21510AcSupPORequestorDM = CType(MyBase.Clone,ims21510AcSupPORequestorDM)
        cln.InitVars
        ' The serialization mode is copied explicitly from this instance, because it is held in a
        ' private field of this class.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset discards the schema that InitClass built. Removing the table raises
            ' SchemaChanged, so the cached field is cleared before the schema is rebuilt from the
            ' reader.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch DataSet takes both the inline schema and the data from the
            ' reader. The typed shell is then inserted and filled by Merge, in the same order as
            ' the serialization constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcSupPORequestor")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPORequestorDataTable(ds.Tables("AcSupPORequestor")))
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
            ' Without an inline schema the reader's content goes straight into this instance, and
            ' InitVars rebinds the fields to whatever tables the read produced.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this DataSet's schema to memory and parses it back as an XmlSchema object for the
        ' XML serializer and the schema-provider functions.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to position 0 after writing. Without this the reader would start
        ' at the end of the stream and see no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks up the table by name. A missing table gives Nothing. A table of that name that is
        ' a plain DataTable rather than the typed class makes this CType throw
        ' InvalidCastException.
        Me.tableAcSupPORequestor = CType(MyBase.Tables("AcSupPORequestor"),AcSupPORequestorDataTable)
        ' Column rebinding is skipped when initTable is False, which the binary deserialization
        ' path uses because the table has already bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableAcSupPORequestor) Is Nothing) Then
                Me.tableAcSupPORequestor.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21510AcSupPORequestorDM"
        Me.Prefix = ""
        ' With constraints enforced, adding or editing rows checks the primary key, the not-null
        ' rules and the MaxLength limits that the table's InitClass defines.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupPORequestor = New AcSupPORequestorDataTable()
        MyBase.Tables.Add(Me.tableAcSupPORequestor)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupPORequestor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims21510AcSupPORequestorDM = New ims21510AcSupPORequestorDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema is taken from a fresh instance, so it reflects the default schema built by
        ' InitClass, not any changes made to another instance.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already has schemas for this target namespace, each one is written out and
        ' compared byte by byte with this schema's written form, to avoid adding a duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This schema is written once into s1. Each candidate is written into s2, which is
                ' truncated with SetLength(0) before every write so that s2 is reused.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Differing lengths rule a candidate out without reading bytes. For example, a
                    ' 1200-byte s1 and a 1180-byte s2 are skipped straight away.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams are read one byte at a time until s1 is exhausted or a pair
                        ' of bytes differs. The loop body is empty because ReadByte in the
                        ' condition advances both positions.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the loop ran to the end of s1, the candidate counts as a match and
                        ' the type is returned without adding the schema. For example, with
                        ' 1200-byte streams that first differ at byte 40, the position stops at 41
                        ' and the next candidate is tried.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate matched, so the DataSet schema is
        ' added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupPORequestorRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupPORequestorRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcSupPORequestorDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPORequestorRow)
        
        ''' <summary>
        ''' The column fields below are held so that typed row properties can index cells without a
        ''' lookup by name. Each one is Nothing if InitVars finds no column of that name.
        ''' </summary>
        Private columnAcSupPORequestorID As Global.System.Data.DataColumn
        
        Private columnAcSupPORequestorDesc As Global.System.Data.DataColumn
        
        Private columnAcSupPORequestorGroupID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSupPORequestorGroupDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupPORequestor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet. For example, a table whose locale equals the DataSet's locale
            ' leaves this one with no locale of its own.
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
        Public ReadOnly Property AcSupPORequestorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPORequestorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupPORequestorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPORequestorDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupPORequestorGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPORequestorGroupID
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
        Public ReadOnly Property AcSupPORequestorGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPORequestorGroupDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupPORequestorRow
            Get
                Return CType(Me.Rows(index),AcSupPORequestorRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events are raised from the OnRow overrides below, only when at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPORequestorRowChanging As AcSupPORequestorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPORequestorRowChanged As AcSupPORequestorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPORequestorRowDeleting As AcSupPORequestorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPORequestorRowDeleted As AcSupPORequestorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPORequestorRow(ByVal row As AcSupPORequestorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPORequestorRow(ByVal AcSupPORequestorID As String, ByVal AcSupPORequestorDesc As String, ByVal AcSupPORequestorGroupID As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcSupPORequestorGroupDesc As String) As AcSupPORequestorRow
            Dim rowAcSupPORequestorRow As AcSupPORequestorRow = CType(Me.NewRow,AcSupPORequestorRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' by position. For example, passing ("R1", "Desc", "G1", "Y", …) puts "Y" into
            ' IsActive, and a second call with ID "R1" fails the primary-key constraint.
            Dim columnValuesArray() As Object = New Object() {AcSupPORequestorID, AcSupPORequestorDesc, AcSupPORequestorGroupID, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupPORequestorGroupDesc}
            rowAcSupPORequestorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPORequestorRow)
            Return rowAcSupPORequestorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPORequestorID(ByVal AcSupPORequestorID As String) As AcSupPORequestorRow
            Return CType(Me.Rows.Find(New Object() {AcSupPORequestorID}),AcSupPORequestorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds a new instance through CreateInstance and copies the schema.
            ' InitVars then binds the clone's own column fields.
            Dim cln As AcSupPORequestorDataTable = CType(MyBase.Clone,AcSupPORequestorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPORequestorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPORequestorID = MyBase.Columns("AcSupPORequestorID")
            Me.columnAcSupPORequestorDesc = MyBase.Columns("AcSupPORequestorDesc")
            Me.columnAcSupPORequestorGroupID = MyBase.Columns("AcSupPORequestorGroupID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcSupPORequestorGroupDesc = MyBase.Columns("AcSupPORequestorGroupDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupPORequestorID = New Global.System.Data.DataColumn("AcSupPORequestorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupPORequestorID)
            Me.columnAcSupPORequestorDesc = New Global.System.Data.DataColumn("AcSupPORequestorDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupPORequestorDesc)
            Me.columnAcSupPORequestorGroupID = New Global.System.Data.DataColumn("AcSupPORequestorGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupPORequestorGroupID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are typed as Date. Together with the Integer Stamp column,
            ' they are the only non-string columns.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcSupPORequestorGroupDesc = New Global.System.Data.DataColumn("AcSupPORequestorGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupPORequestorGroupDesc)
            ' The True argument makes this constraint the table's primary key on
            ' AcSupPORequestorID, which FindByAcSupPORequestorID uses.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupPORequestor", New Global.System.Data.DataColumn() {Me.columnAcSupPORequestorID}, true))
            ' The ID may not be null, must be unique and is limited to 20 characters. For example,
            ' assigning a 21-character ID raises an ArgumentException.
            Me.columnAcSupPORequestorID.AllowDBNull = false
            Me.columnAcSupPORequestorID.Unique = true
            Me.columnAcSupPORequestorID.MaxLength = 20
            Me.columnAcSupPORequestorDesc.AllowDBNull = false
            Me.columnAcSupPORequestorDesc.MaxLength = 100
            Me.columnAcSupPORequestorGroupID.AllowDBNull = false
            Me.columnAcSupPORequestorGroupID.MaxLength = 20
            ' IsActive is a required single-character string. A value such as "YES" exceeds
            ' MaxLength 1 and is rejected on assignment.
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            ' CreateBy, EditBy, CreateDate and EditDate keep AllowDBNull at its default of True.
            ' They are the only columns given IsNull and SetNull helpers on the row class.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp and the group description are required, so a row missing either one cannot be
            ' added while constraints are enforced.
            Me.columnStamp.AllowDBNull = false
            Me.columnAcSupPORequestorGroupDesc.AllowDBNull = false
            Me.columnAcSupPORequestorGroupDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupPORequestorRow() As AcSupPORequestorRow
            Return CType(Me.NewRow,AcSupPORequestorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupPORequestorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base, so that rows created on its behalf use the
            ' same class as NewRowFromBuilder.
            Return GetType(AcSupPORequestorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSupPORequestorRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupPORequestorRowChanged(Me, New AcSupPORequestorRowChangeEvent(CType(e.Row,AcSupPORequestorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupPORequestorRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupPORequestorRowChanging(Me, New AcSupPORequestorRowChangeEvent(CType(e.Row,AcSupPORequestorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupPORequestorRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupPORequestorRowDeleted(Me, New AcSupPORequestorRowChangeEvent(CType(e.Row,AcSupPORequestorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupPORequestorRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupPORequestorRowDeleting(Me, New AcSupPORequestorRowChangeEvent(CType(e.Row,AcSupPORequestorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupPORequestorRow(ByVal row As AcSupPORequestorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21510AcSupPORequestorDM = New ims21510AcSupPORequestorDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear zero
            ' or more times. Lax processing validates only the elements for which a schema is
            ' known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram particle sets MinOccurs to 1 and leaves MaxOccurs at its default, so
            ' exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the DataSet's namespace, taken from the fresh
            ' instance created above, and tableTypeName is fixed to the table class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcSupPORequestorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate check repeats the one in GetTypedDataSetSchema: equal lengths first,
            ' then a byte-by-byte comparison of the written schemas, with both streams closed in
            ' Finally.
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
    Public Class AcSupPORequestorRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupPORequestor As AcSupPORequestorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupPORequestor = CType(Me.Table,AcSupPORequestorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPORequestorID() As String
            Get
                ' Required columns have no null handling, so a DBNull here, as on a new row not
                ' yet filled, surfaces as the cast's own exception rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableAcSupPORequestor.AcSupPORequestorIDColumn),String)
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so MaxLength is checked here.
                ' Uniqueness is checked too once the row belongs to the table and constraints are
                ' enforced.
                Me(Me.tableAcSupPORequestor.AcSupPORequestorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPORequestorDesc() As String
            Get
                Return CType(Me(Me.tableAcSupPORequestor.AcSupPORequestorDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPORequestor.AcSupPORequestorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPORequestorGroupID() As String
            Get
                Return CType(Me(Me.tableAcSupPORequestor.AcSupPORequestorGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPORequestor.AcSupPORequestorGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcSupPORequestor.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPORequestor.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' For nullable columns a DBNull cell makes the cast throw InvalidCastException,
                ' which is rethrown as StrongTypingException naming the column. Check
                ' IsCreateByNull before reading to avoid it.
                Try 
                    Return CType(Me(Me.tableAcSupPORequestor.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupPORequestor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPORequestor.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Same pattern for a Date column: a DBNull cell fails the cast and is reported
                    ' as StrongTypingException.
                    Return CType(Me(Me.tableAcSupPORequestor.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupPORequestor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPORequestor.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Same pattern as CreateBy, for the nullable EditBy column.
                    Return CType(Me(Me.tableAcSupPORequestor.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupPORequestor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPORequestor.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Same pattern as CreateDate, for the nullable EditDate column.
                    Return CType(Me(Me.tableAcSupPORequestor.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupPORequestor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPORequestor.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is required and typed as Integer, so a filled cell always casts. A DBNull
                ' cell on an unfilled row fails the cast.
                Return CType(Me(Me.tableAcSupPORequestor.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupPORequestor.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPORequestorGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcSupPORequestor.AcSupPORequestorGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPORequestor.AcSupPORequestorGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' Tests the cell for DBNull using the cached column. It is meant to guard the CreateBy
            ' getter, which throws on null.
            Return Me.IsNull(Me.tableAcSupPORequestor.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores DBNull directly, the only way to null a cell because the typed setter takes a
            ' String. It is allowed because this column accepts nulls.
            Me(Me.tableAcSupPORequestor.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Guards the CreateDate getter. Because Date is a value type, there is no way to read
            ' a null date through the typed property.
            Return Me.IsNull(Me.tableAcSupPORequestor.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate to DBNull. AddAcSupPORequestorRow always sets a date, so this is
            ' how a row gets a null one.
            Me(Me.tableAcSupPORequestor.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Guards the EditBy getter against its StrongTypingException.
            Return Me.IsNull(Me.tableAcSupPORequestor.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Clears EditBy to DBNull, which the column allows.
            Me(Me.tableAcSupPORequestor.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Guards the EditDate getter. A null edit date can only be detected here, not through
            ' the Date property.
            Return Me.IsNull(Me.tableAcSupPORequestor.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate to DBNull, the only way to make the cell null.
            Me(Me.tableAcSupPORequestor.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcSupPORequestorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcSupPORequestorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcSupPORequestorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcSupPORequestorRow
            Get
                ' Returns the row passed to the constructor, already typed, so handlers need no
                ' cast.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the DataRowAction passed to the constructor, for example Add or Change,
                ' unchanged from the base event.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

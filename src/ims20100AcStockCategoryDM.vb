' Holds stock category records in memory as a single-table DataSet with typed columns, typed rows,
' typed change events and support for binary and XML serialization. The outer DataSet creates its
' AcStockCategoryDataTable in InitClass and keeps the tableAcStockCategory field pointing at
' whichever table named AcStockCategory is in its Tables collection. It rebinds that field through
' InitVars after deserialization, cloning, XML reads and table removal. The table defines nine
' columns, makes AcStockCategoryID its primary key, builds every row as an AcStockCategoryRow
' through NewRowFromBuilder, and re-raises each row event as a typed
' AcStockCategoryRowChangeEvent. Each row keeps a reference to its owning table so its properties
' can reach cells through that table's cached column fields.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20100AcStockCategoryDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20100AcStockCategoryDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it for new instances, and InitVars
    ''' re-reads it by name. It is Nothing whenever Tables holds no table named AcStockCategory, so
    ''' callers of the AcStockCategory property must allow for that after a removal or a schema load
    ''' that lacked the table.
    ''' </summary>
    Private tableAcStockCategory As AcStockCategoryDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts at IncludeSchema, and
    ''' InitClass sets the same value again; Clone copies it across by hand because the copy gets
    ''' its own field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new empty DataSet whose schema comes entirely from InitClass, which creates and
    ''' registers the typed table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so that the table and its constraints are
        ' finished together before the DataSet counts as initialised.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. SchemaChanged reacts only to removals, rebinding
        ' the cached table field so that it never keeps pointing at a table that is no longer in
        ' the DataSet.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It rebuilds the DataSet either from binary serialized data or
    ''' from an XML schema string plus row data, and then attaches the same SchemaChanged handlers
    ''' as the public constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base DataSet not to build the schema itself, because the
        ' branches below decide how the schema is restored.
        MyBase.New(info, context, false)
        ' In the binary case the base has already restored the tables. InitVars(false) only
        ' rebinds the table field, and leaves the table's column fields to the table's own
        ' deserialization constructor, which calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML path the schema travels as a string stored under the XmlSchema key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet first. A typed table
        ' shell is added, the DataSet-level settings are copied over, and Merge then brings in the
        ' columns and any other schema parts.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no AcStockCategory table, no typed table is added, and
            ' the cached field ends up Nothing after InitVars.
            If (Not (ds.Tables("AcStockCategory")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockCategoryDataTable(ds.Tables("AcStockCategory")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed shell added above has no columns yet. Merge with MissingSchemaAction.Add
            ' creates them from the scratch schema, and preserveChanges false lets the incoming
            ' definitions win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars now binds both the table field and that table's column fields to the
            ' columns Merge just created.
            Me.InitVars
        Else
            ' For any other mode, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the schema restored above; this has to run after the
        ' schema exists so the rows have columns to fill.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only after the whole restore, on both branches except the
        ' binary one, which attaches its own before returning early.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so it reflects the most
    ''' recent InitVars or InitClass call and may be Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockCategory() As AcStockCategoryDataTable
        Get
            Return Me.tableAcStockCategory
        End Get
    End Property
    
    ''' <summary>
    ''' Lets callers choose whether the schema is written alongside the data. The deserialization
    ''' constructor and ReadXmlSerializable check the incoming mode to pick their branch.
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
    ''' Shadows the base property only to hide it from designer serialization; it returns the same
    ''' base collection.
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
    ''' Shadows the base Relations property only to hide it from designer serialization; this
    ''' DataSet defines no relations of its own.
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
    ''' Override the base DataSet can call to build this type's schema. It repeats the public
    ''' constructor's setup but does not attach the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies schema without data into a new instance of this type. InitVars then
    ''' rebinds the copy's cached table and column fields to the tables the copy actually holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims20100AcStockCategoryDM = CType(MyBase.Clone,ims20100AcStockCategoryDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designers from persisting the Tables collection, since the typed table
    ''' is always recreated by InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false keeps designers from persisting the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this DataSet from XML. With an inline schema it rebuilds everything the way the
    ''' deserialization constructor does; otherwise it reads the data into the current schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables first. Without it, adding the typed table below
            ' would clash with the AcStockCategory table that is already present.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet reads both the inline schema and the data, and Merge below
            ' copies both into this instance.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcStockCategory")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockCategoryDataTable(ds.Tables("AcStockCategory")))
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
            ' Without an inline schema the XML is read into the existing typed table, and InitVars
            ' then refreshes the cached fields in case the read changed the schema.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object by writing it to memory and parsing it
    ''' back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter use UTF-8 output.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to 0 because writing leaves the position at the end, and the
        ' reader would otherwise see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that also refreshes the table's column fields, which is what callers need after
    ''' Clone, Merge, a schema read or a removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached table by name. When initTable is True and the table exists, it also asks
    ''' the table to rebind its column fields; the Nothing check avoids failing when the table was
    ''' removed or never loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcStockCategory = CType(MyBase.Tables("AcStockCategory"),AcStockCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockCategory) Is Nothing) Then
                Me.tableAcStockCategory.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the default schema. It sets the DataSet name and options, creates the typed table,
    ''' and registers it in Tables; both constructors that start from nothing rely on it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20100AcStockCategoryDM"
        Me.Prefix = ""
        ' With constraints enforced, the primary key on AcStockCategoryID and the non-null column
        ' rules are checked as rows are added or changed, not deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcStockCategory = New AcStockCategoryDataTable()
        MyBase.Tables.Add(Me.tableAcStockCategory)
    End Sub
    
    ''' <summary>
    ''' Returning false keeps designers from persisting the typed table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockCategory() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the cached table field in step with the Tables collection. Only a Remove action
    ''' triggers InitVars. For example, calling Tables.Remove on AcStockCategory leaves the field
    ''' Nothing rather than pointing at a detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider that the XmlSchemaProvider attribute on this class names for XML
    ''' serialization. It returns a complex type holding one wildcard element in this DataSet's
    ''' namespace, and adds the full DataSet schema to xs unless an identical copy is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and produce its schema.
        Dim ds As ims20100AcStockCategoryDM = New ims20100AcStockCategoryDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte-for-byte comparison below runs only when the set already holds schemas for the
        ' same target namespace; otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This schema is serialized once into s1, then compared against each existing
                ' schema in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated and reused for every candidate, so each comparison sees only
                    ' the current candidate's bytes.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Only schemas of equal serialized length can match, so unequal lengths skip
                    ' the byte scan.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The scan stops at the first differing byte or at the end. For two
                        ' 500-byte schemas that differ at index 120, s1 ends at position 121,
                        ' which is not 500, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the existing schema
                        ' is reused and nothing is added to xs.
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
        ' No identical schema was found, so this one is added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by all four typed row events on AcStockCategoryDataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcStockCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As AcStockCategoryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcStockCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockCategoryRow)
        
        ''' <summary>
        ''' The nine column fields below cache the table's columns. InitClass sets them when a table
        ''' is built from nothing, and InitVars re-reads them by name after Clone, deserialization
        ''' or Merge; the typed row properties read cells through them.
        ''' </summary>
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stamp is an Integer column that disallows DBNull and has no default value, so every row
        ''' needs a Stamp before it can be added.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The two Matrix columns are required strings limited to 10 characters.
        ''' </summary>
        Private columnMatrixCategoryStockID As Global.System.Data.DataColumn
        
        Private columnMatrixCategoryBarcode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with the full column set and primary key. TableName is set before
        ''' InitClass so the table is named when its constraint is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStockCategory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed shell from an untyped table, copying only table-level settings and no
        ''' columns. The DataSet's schema paths add this shell and then fill its columns through
        ''' Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values, so otherwise the typed table keeps inheriting them from whichever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, not by object
            ' reference.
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
        ''' Binary deserialization constructor. The base restores the columns, and InitVars then
        ''' binds the cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, so after a schema change it is only as
        ''' current as the last InitVars or InitClass call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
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
        Public ReadOnly Property MatrixCategoryStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixCategoryStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatrixCategoryBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixCategoryBarcode
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, including rows marked Deleted that are still in the collection.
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
        ''' Positional typed access. The cast always succeeds because NewRowFromBuilder makes every
        ''' row an AcStockCategoryRow; an index outside the row collection raises the collection's
        ''' usual exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockCategoryRow
            Get
                Return CType(Me.Rows(index),AcStockCategoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On* overrides below, each after the matching
        ''' untyped base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockCategoryRowChanging As AcStockCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockCategoryRowChanged As AcStockCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockCategoryRowDeleting As AcStockCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockCategoryRowDeleted As AcStockCategoryRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was made by NewAcStockCategoryRow on this table and not yet added; key,
        ''' null and length rules are checked on Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockCategoryRow(ByVal row As AcStockCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The Date parameters cannot carry DBNull, so
        ''' to leave CreateDate or EditDate null, build the row with NewAcStockCategoryRow and call
        ''' SetCreateDateNull or SetEditDateNull instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockCategoryRow(ByVal AcStockCategoryID As String, ByVal AcStockCategoryDesc As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal MatrixCategoryStockID As String, ByVal MatrixCategoryBarcode As String) As AcStockCategoryRow
            Dim rowAcStockCategoryRow As AcStockCategoryRow = CType(Me.NewRow,AcStockCategoryRow)
            ' The array order must match the column order created in InitClass. For example, the
            ' values ("C01", "Shirts", "admin", d1, "admin", d2, 1, "M01", "B01") fill
            ' AcStockCategoryID through MatrixCategoryBarcode in that order, with 1 going to
            ' Stamp.
            Dim columnValuesArray() As Object = New Object() {AcStockCategoryID, AcStockCategoryDesc, CreateBy, CreateDate, EditBy, EditDate, Stamp, MatrixCategoryStockID, MatrixCategoryBarcode}
            rowAcStockCategoryRow.ItemArray = columnValuesArray
            ' Adding a second row with an ID that already exists in the table fails the primary
            ' key, and an ID longer than 20 characters breaks the MaxLength limit; either way the
            ' row is not added.
            Me.Rows.Add(rowAcStockCategoryRow)
            Return rowAcStockCategoryRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key that InitClass sets on AcStockCategoryID; the
        ''' result is Nothing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockCategoryID(ByVal AcStockCategoryID As String) As AcStockCategoryRow
            Return CType(Me.Rows.Find(New Object() {AcStockCategoryID}),AcStockCategoryRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows. InitVars points the copy's column fields
        ''' at the copy's own columns rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockCategoryDataTable = CType(MyBase.Clone,AcStockCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create the right type when it clones or copies this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockCategoryDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A column missing from the current schema leaves its
        ''' field Nothing, and any row property that uses that field then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockCategoryID = MyBase.Columns("AcStockCategoryID")
            Me.columnAcStockCategoryDesc = MyBase.Columns("AcStockCategoryDesc")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnMatrixCategoryStockID = MyBase.Columns("MatrixCategoryStockID")
            Me.columnMatrixCategoryBarcode = MyBase.Columns("MatrixCategoryBarcode")
        End Sub
        
        ''' <summary>
        ''' Defines the schema. The order in which columns are added fixes the ItemArray order used
        ''' by AddAcStockCategoryRow, and then the constraints and limits are applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
            Me.columnAcStockCategoryDesc = New Global.System.Data.DataColumn("AcStockCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryDesc)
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
            Me.columnMatrixCategoryStockID = New Global.System.Data.DataColumn("MatrixCategoryStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixCategoryStockID)
            Me.columnMatrixCategoryBarcode = New Global.System.Data.DataColumn("MatrixCategoryBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixCategoryBarcode)
            ' The true argument makes this unique constraint the table's primary key, which is
            ' what FindByAcStockCategoryID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockCategory", New Global.System.Data.DataColumn() {Me.columnAcStockCategoryID}, true))
            ' The ID is required, unique and at most 20 characters.
            Me.columnAcStockCategoryID.AllowDBNull = false
            Me.columnAcStockCategoryID.Unique = true
            Me.columnAcStockCategoryID.Caption = ""
            Me.columnAcStockCategoryID.MaxLength = 20
            ' The description is required and limited to 100 characters.
            Me.columnAcStockCategoryDesc.AllowDBNull = false
            Me.columnAcStockCategoryDesc.Caption = ""
            Me.columnAcStockCategoryDesc.MaxLength = 100
            ' CreateBy, CreateDate, EditBy and EditDate keep the default AllowDBNull, which is why
            ' only they have Is...Null and Set...Null helpers on the row class.
            Me.columnCreateBy.Caption = ""
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = ""
            Me.columnEditBy.Caption = ""
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = ""
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            Me.columnMatrixCategoryStockID.AllowDBNull = false
            Me.columnMatrixCategoryStockID.MaxLength = 10
            Me.columnMatrixCategoryBarcode.AllowDBNull = false
            Me.columnMatrixCategoryBarcode.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows until it is passed to
        ''' AddAcStockCategoryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockCategoryRow() As AcStockCategoryRow
            Return CType(Me.NewRow,AcStockCategoryRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row in the table is an AcStockCategoryRow, and the
        ''' casts in Item, Find and the event overrides depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockCategoryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockCategoryRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides calls the base handler first, so the untyped event fires
        ''' before the typed one, and then wraps the row and action in a typed event argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcStockCategoryRowChanged(Me, New AcStockCategoryRowChangeEvent(CType(e.Row,AcStockCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcStockCategoryRowChanging(Me, New AcStockCategoryRowChangeEvent(CType(e.Row,AcStockCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcStockCategoryRowDeleted(Me, New AcStockCategoryRowChangeEvent(CType(e.Row,AcStockCategoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcStockCategoryRowDeleting(Me, New AcStockCategoryRowChangeEvent(CType(e.Row,AcStockCategoryRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out entirely rather than marking it Deleted, so no pending
        ''' deletion is left for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockCategoryRow(ByVal row As AcStockCategoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level schema provider that XML serialization reaches through the class's
        ''' XmlSchemaProvider attribute. It describes the table as any number of XML Schema elements
        ''' followed by one diffgram element, plus fixed attributes giving the DataSet namespace and
        ''' the table type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20100AcStockCategoryDM = New ims20100AcStockCategoryDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record which DataSet namespace and table type this content belongs
            ' to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockCategoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The containing DataSet's schema is added to xs only when no byte-identical schema
            ' already exists under its target namespace, using the same length check and byte scan
            ' as GetTypedDataSetSchema.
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
                            
                            ' The loop ends either at the first differing byte or when s1 is
                            ' exhausted; only the second case counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed whether the method returns early on a match
                    ' or falls through to add the schema.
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
    Partial Public Class AcStockCategoryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once at construction so each property can find its column
        ''' without a lookup or cast on every access.
        ''' </summary>
        Private tableAcStockCategory As AcStockCategoryDataTable
        
        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, so Me.Table is always an
        ''' AcStockCategoryDataTable and the cast cannot fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcStockCategory = CType(Me.Table,AcStockCategoryDataTable)
        End Sub
        
        ''' <summary>
        ''' AcStockCategoryID disallows DBNull, so the getter has no StrongTypingException wrapper;
        ''' a cell that is still DBNull on an unsaved new row surfaces as a plain
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Return CType(Me(Me.tableAcStockCategory.AcStockCategoryIDColumn),String)
            End Get
            Set
                ' Assigning a value that duplicates another row's ID, or that exceeds 20
                ' characters, is rejected by the column rules set in InitClass.
                Me(Me.tableAcStockCategory.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Return CType(Me(Me.tableAcStockCategory.AcStockCategoryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcStockCategory.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cast of a DBNull cell throws InvalidCastException, which the getter rethrows as
        ''' StrongTypingException naming the column; check IsCreateByNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockCategory.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockCategory.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as CreateBy; IsCreateDateNull guards the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockCategory.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockCategory.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as CreateBy; IsEditByNull guards the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockCategory.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockCategory.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as CreateBy; IsEditDateNull guards the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockCategory.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockCategory.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is required, so the getter has no DBNull wrapper; a new row must have Stamp
        ''' assigned before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcStockCategory.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockCategory.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column of at most 10 characters; no DBNull wrapper on the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixCategoryStockID() As String
            Get
                Return CType(Me(Me.tableAcStockCategory.MatrixCategoryStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockCategory.MatrixCategoryStockIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column of at most 10 characters; no DBNull wrapper on the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixCategoryBarcode() As String
            Get
                Return CType(Me(Me.tableAcStockCategory.MatrixCategoryBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcStockCategory.MatrixCategoryBarcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers test for DBNull without triggering the StrongTypingException in the
        ''' CreateBy getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockCategory.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores DBNull, which this column allows. Afterwards IsCreateByNull returns True and
            ' the CreateBy getter throws.
            Me(Me.tableAcStockCategory.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Lets callers test for DBNull without triggering the StrongTypingException in the
            ' CreateDate getter.
            Return Me.IsNull(Me.tableAcStockCategory.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' The only way to clear CreateDate, because a Date value cannot be Nothing in the
            ' property setter.
            Me(Me.tableAcStockCategory.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Lets callers test for DBNull without triggering the StrongTypingException in the
            ' EditBy getter.
            Return Me.IsNull(Me.tableAcStockCategory.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Stores DBNull in EditBy; afterwards IsEditByNull returns True.
            Me(Me.tableAcStockCategory.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Lets callers test for DBNull without triggering the StrongTypingException in the
            ' EditDate getter.
            Return Me.IsNull(Me.tableAcStockCategory.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' The only way to clear EditDate, because a Date value cannot be Nothing in the
            ' property setter.
            Me(Me.tableAcStockCategory.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcStockCategoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action captured by the table's On* overrides at the moment the typed event is
        ''' raised.
        ''' </summary>
        Private eventRow As AcStockCategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action; the table passes the action through unchanged from the
        ''' base event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcStockCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row that is changing, changed, being deleted or deleted. During the deleted events
        ''' its current values may be unavailable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcStockCategoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base row event, for example Add, Change or Delete.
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

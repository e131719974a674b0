' Holds company-to-subsidiary link records in memory as a typed DataSet with a single table, whose
' typed row class exposes each of the thirteen columns as a property. A new set builds its table
' and columns through InitClass. Instances restored from binary or XML form instead rebuild the
' table from a scratch DataSet. Either way InitVars then rebinds the cached table and column
' fields, and it must run again whenever the underlying Tables collection changes, which is why
' SchemaChanged calls it. Rows always come from the table's NewRowFromBuilder, so every row in the
' table is an AcCompanySubsidiaryAsRow, and the table's four row notifications are re-raised as
' typed events carrying that row.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21740AcCompanySubsidiaryAsDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims21740AcCompanySubsidiaryAsDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it and InitVars refreshes it. It is
    ''' Nothing when a deserialized schema contains no table named AcCompanySubsidiaryAs.
    ''' </summary>
    Private tableAcCompanySubsidiaryAs As AcCompanySubsidiaryAsDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. It starts as IncludeSchema, InitClass
    ''' assigns the same value again, and Clone copies it onto the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set containing the typed table and its columns, primary key and column
    ''' limits, ready for rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the DataSet treats the schema setup as one
        ' initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached after InitClass, so adding the table there is not observed.
        ' Afterwards, removing a table or relation makes SchemaChanged rebind the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores a set from SerializationInfo along one of two paths. In the binary path the base
    ''' class has already rebuilt the tables. In the XML path this constructor rebuilds them from
    ''' the stored schema text and then loads the data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema itself; this
        ' constructor does that below.
        MyBase.New(info, context, false)
        ' In binary form the tables already exist, and the typed table's own serialization
        ' constructor has bound its column fields. So InitVars(false) only re-reads the table
        ' reference and skips rebinding the columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the schema-text path below, which binary data does not use.
            Return
        End If
        ' The schema travels as one string stored under the key XmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet, its table is wrapped in
        ' the typed table class, the dataset-level settings are copied, and Merge then brings in
        ' the columns.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is only wrapped when the parsed schema contains it by name; otherwise
            ' InitVars below leaves the cached field as Nothing.
            If (Not (ds.Tables("AcCompanySubsidiaryAs")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings and creates no columns,
                ' so at this point the typed table is empty of columns.
                MyBase.Tables.Add(New AcCompanySubsidiaryAsDataTable(ds.Tables("AcCompanySubsidiaryAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds the scratch table's columns and constraints
            ' to the typed table of the same name, which had none. Passing false for
            ' preserveChanges lets incoming values overwrite.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because before it the column fields would look up names that do not
            ' exist yet and stay Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema text is read straight into this instance, and no
            ' InitVars call follows on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, since the rows need their columns in
        ' place.
        Me.GetSerializationData(info, context)
        ' Attached last, so none of the rebuilding above runs SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the table. It returns the cached field, so its value depends on
    ''' InitVars having run after any schema change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCompanySubsidiaryAs() As AcCompanySubsidiaryAsDataTable
        Get
            Return Me.tableAcCompanySubsidiaryAs
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the value is kept in the field. During serialization the base DataSet reads
    ''' this mode to decide whether the schema text is written along with the data.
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
    ''' Shadows the base Tables property only to hide it from designer serialization; it returns the
    ''' same base collection.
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
    ''' Shadows the base Relations property for the same designer reason; the set itself defines no
    ''' relations.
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
    ''' Repeats the public constructor's BeginInit, InitClass, EndInit sequence for when the base
    ''' DataSet asks a derived set to initialize itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clones the schema through the base class, which yields this derived type, and then fixes up
    ''' the copy's typed state.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims21740AcCompanySubsidiaryAsDM = CType(MyBase.Clone,ims21740AcCompanySubsidiaryAsDM)
        ' Points the copy's cached table and column fields at the copy's own table, not this
        ' instance's.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps the designer from persisting the Tables collection, because InitClass
    ''' already recreates the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false for the same reason; there are no relations to persist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this set from XML. With an included schema it replaces the current schema and data
    ''' with what the reader holds, rebuilt through the same wrap-and-merge steps as the
    ''' deserializing constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table InitClass created. Without it, adding a second table named
            ' AcCompanySubsidiaryAs below would fail as a duplicate name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet reads both the inline schema and the data from the reader.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcCompanySubsidiaryAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcCompanySubsidiaryAsDataTable(ds.Tables("AcCompanySubsidiaryAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and column fields to the merged table.
            Me.InitVars
        Else
            ' Without an included schema the XML is read into the existing typed table, whose
            ' columns InitClass already defined.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this set's schema as an XmlSchema object by writing the XSD to memory and parsing
    ''' it back. Both schema-provider methods use it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing; without this the reader would start at the end and
        ' find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default form that also rebinds the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes the cached table reference and, when initTable is True, the table's column fields.
    ''' Passing False is used only by the binary-deserialization path, where the table has already
    ''' bound its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Yields Nothing when no table of that name exists. The cast requires that any table of
        ' that name be an AcCompanySubsidiaryAsDataTable, or it throws InvalidCastException.
        Me.tableAcCompanySubsidiaryAs = CType(MyBase.Tables("AcCompanySubsidiaryAs"),AcCompanySubsidiaryAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCompanySubsidiaryAs) Is Nothing) Then
                Me.tableAcCompanySubsidiaryAs.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level defaults and adds the one typed table. Because EnforceConstraints is
    ''' True, the primary key and the non-null column rules are checked as rows change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21740AcCompanySubsidiaryAsDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCompanySubsidiaryAs = New AcCompanySubsidiaryAsDataTable()
        MyBase.Tables.Add(Me.tableAcCompanySubsidiaryAs)
    End Sub
    
    ''' <summary>
    ''' Returning false stops the designer from persisting the AcCompanySubsidiaryAs property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCompanySubsidiaryAs() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Shared handler for changes to the Tables and Relations collections. Only removals matter,
    ''' since they can leave the cached fields pointing at a table no longer in the set; Add and
    ''' Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the XML schema type named by the class's XmlSchemaProviderAttribute. It returns a
    ''' sequence holding one wildcard in this set's namespace and adds the full dataset schema to
    ''' xs, unless a schema byte-identical to it is already registered under the same target
    ''' namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is created only to read its namespace and produce its schema.
        Dim ds As ims21740AcCompanySubsidiaryAsDM = New ims21740AcCompanySubsidiaryAsDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison is only needed when xs already has schemas for this target namespace;
        ' otherwise the schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Serializes this set's schema once into s1. Each candidate is then written into
                ' s2, which SetLength(0) clears before every reuse.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different length are skipped without a byte scan, so a 1,200-byte
                    ' schema is never scanned against a 1,180-byte one.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads byte pairs while s1 is not exhausted and the pair matches. For
                        ' 3-byte streams differing at the second byte, the loop stops with
                        ' s1.Position at 2, which is not 3, so the search moves on to the next
                        ' candidate.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' s1 reached its end, so this counts as a match and the type is
                            ' returned without adding a second copy of the schema.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on the early return as well as on exceptions.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate matched, so the schema is
        ' registered here.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events; the argument carries the typed row
    ''' and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCompanySubsidiaryAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCompanySubsidiaryAsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcCompanySubsidiaryAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCompanySubsidiaryAsRow)
        
        ''' <summary>
        ''' These thirteen fields cache the table's columns. InitClass fills them when it creates
        ''' the columns, and InitVars re-fills them by name after cloning or deserialization. Each
        ''' stays Nothing until one of those runs.
        ''' </summary>
        Private columnAcCompanySubsidiaryAsID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyIDSubsidiary As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnAcSubsidiaryTemplateMID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnSubsidiaryCompanyName As Global.System.Data.DataColumn
        
        Private columnAcSubsidiaryTemplateMDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its full column set, primary key and column limits. TableName
        ''' is set before InitClass so the constraint and columns are created in a table that
        ''' already carries its final name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCompanySubsidiaryAs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a plain table's settings without copying its columns or rows; callers merge those
        ''' in afterwards. The table must belong to a DataSet, because its DataSet settings are read
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the table overrides its
            ' DataSet. Otherwise the new table inherits them from whatever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two cultures both named en-US count as
            ' equal and no explicit locale is set.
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
        ''' The base constructor restores the columns and rows; InitVars then binds the column
        ''' fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column accessors return the cached fields as they stand, so after a schema change
        ''' they are current only once InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanySubsidiaryAsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanySubsidiaryAsID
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
        Public ReadOnly Property AcCompanyIDSubsidiaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyIDSubsidiary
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
        Public ReadOnly Property AcSubsidiaryTemplateMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSubsidiaryTemplateMID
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubsidiaryCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidiaryCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSubsidiaryTemplateMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSubsidiaryTemplateMDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which still includes rows marked Deleted until their changes are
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
        ''' Zero-based index into Rows. The cast always holds because NewRowFromBuilder creates
        ''' every row in this table as the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCompanySubsidiaryAsRow
            Get
                Return CType(Me.Rows(index),AcCompanySubsidiaryAsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events wrap the base row notifications. The Changing and Deleting
        ''' events fire before the change is applied, and the Changed and Deleted events fire after
        ''' it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySubsidiaryAsRowChanging As AcCompanySubsidiaryAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySubsidiaryAsRowChanged As AcCompanySubsidiaryAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySubsidiaryAsRowDeleting As AcCompanySubsidiaryAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySubsidiaryAsRowDeleted As AcCompanySubsidiaryAsRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have come from this table's NewRow and must not already be attached, or
        ''' Rows.Add rejects it. Constraints are checked at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCompanySubsidiaryAsRow(ByVal row As AcCompanySubsidiaryAsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. Values are assigned by position, so the
        ''' array order must match the column order set in InitClass. For example, Stamp goes to
        ''' index 9 and AcSubsidiaryTemplateMDesc to index 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCompanySubsidiaryAsRow(ByVal AcCompanySubsidiaryAsID As String, ByVal AcCompanyID As String, ByVal AcCompanyIDSubsidiary As String, ByVal IsActive As String, ByVal AcSubsidiaryTemplateMID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyName As String, ByVal SubsidiaryCompanyName As String, ByVal AcSubsidiaryTemplateMDesc As String) As AcCompanySubsidiaryAsRow
            Dim rowAcCompanySubsidiaryAsRow As AcCompanySubsidiaryAsRow = CType(Me.NewRow,AcCompanySubsidiaryAsRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanySubsidiaryAsID, AcCompanyID, AcCompanyIDSubsidiary, IsActive, AcSubsidiaryTemplateMID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, SubsidiaryCompanyName, AcSubsidiaryTemplateMDesc}
            ' ItemArray enforces each column's type and MaxLength. A 41-character
            ' AcCompanySubsidiaryAsID fails here, before the row is added.
            rowAcCompanySubsidiaryAsRow.ItemArray = columnValuesArray
            ' A duplicate AcCompanySubsidiaryAsID makes Add throw a ConstraintException, and the
            ' row is then not in the table.
            Me.Rows.Add(rowAcCompanySubsidiaryAsRow)
            Return rowAcCompanySubsidiaryAsRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key defined in InitClass and returns Nothing when no
        ''' row matches. Matching follows the table's case setting, which defaults to
        ''' case-insensitive, so abc finds a row stored as ABC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCompanySubsidiaryAsID(ByVal AcCompanySubsidiaryAsID As String) As AcCompanySubsidiaryAsRow
            Return CType(Me.Rows.Find(New Object() {AcCompanySubsidiaryAsID}),AcCompanySubsidiaryAsRow)
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' binds that copy's column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCompanySubsidiaryAsDataTable = CType(MyBase.Clone,AcCompanySubsidiaryAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create typed instances when cloning or copying, so copies remain
        ''' AcCompanySubsidiaryAsDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCompanySubsidiaryAsDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. A name missing from the current schema leaves that
        ''' field Nothing, so these names must match those used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCompanySubsidiaryAsID = MyBase.Columns("AcCompanySubsidiaryAsID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyIDSubsidiary = MyBase.Columns("AcCompanyIDSubsidiary")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnAcSubsidiaryTemplateMID = MyBase.Columns("AcSubsidiaryTemplateMID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnSubsidiaryCompanyName = MyBase.Columns("SubsidiaryCompanyName")
            Me.columnAcSubsidiaryTemplateMDesc = MyBase.Columns("AcSubsidiaryTemplateMDesc")
        End Sub
        
        ''' <summary>
        ''' Defines the columns in a fixed order, and that order is the positional layout
        ''' AddAcCompanySubsidiaryAsRow relies on. It then sets the primary key and the per-column
        ''' limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanySubsidiaryAsID = New Global.System.Data.DataColumn("AcCompanySubsidiaryAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanySubsidiaryAsID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyIDSubsidiary = New Global.System.Data.DataColumn("AcCompanyIDSubsidiary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyIDSubsidiary)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnAcSubsidiaryTemplateMID = New Global.System.Data.DataColumn("AcSubsidiaryTemplateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSubsidiaryTemplateMID)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are the only Date columns and have no MaxLength. Stamp is
            ' the only Integer column.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnSubsidiaryCompanyName = New Global.System.Data.DataColumn("SubsidiaryCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidiaryCompanyName)
            Me.columnAcSubsidiaryTemplateMDesc = New Global.System.Data.DataColumn("AcSubsidiaryTemplateMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSubsidiaryTemplateMDesc)
            ' Passing True for isPrimaryKey makes AcCompanySubsidiaryAsID the table's primary key,
            ' which is what FindByAcCompanySubsidiaryAsID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCompanySubsidiaryAs", New Global.System.Data.DataColumn() {Me.columnAcCompanySubsidiaryAsID}, true))
            ' The record ID must be present and unique and at most 40 characters long.
            Me.columnAcCompanySubsidiaryAsID.AllowDBNull = false
            Me.columnAcCompanySubsidiaryAsID.Unique = true
            Me.columnAcCompanySubsidiaryAsID.Caption = "Record ID"
            Me.columnAcCompanySubsidiaryAsID.MaxLength = 40
            ' The company ID and subsidiary company ID are both required and at most 20 characters
            ' each.
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyIDSubsidiary.AllowDBNull = false
            Me.columnAcCompanyIDSubsidiary.Caption = "Subsidiary Company ID"
            Me.columnAcCompanyIDSubsidiary.MaxLength = 20
            ' IsActive is required and holds at most one character, so assigning a two-character
            ' string throws.
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            ' The remaining columns are left nullable by default, except Stamp, which is required
            ' below.
            Me.columnAcSubsidiaryTemplateMID.Caption = "Template ID"
            Me.columnAcSubsidiaryTemplateMID.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is the only required column with no length limit, because it is an Integer.
            Me.columnStamp.AllowDBNull = false
            ' The names and the template description allow up to 100 characters each and may be
            ' DBNull.
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnSubsidiaryCompanyName.Caption = "Subsidiary Company Name"
            Me.columnSubsidiaryCompanyName.MaxLength = 100
            Me.columnAcSubsidiaryTemplateMDesc.Caption = "Template Description"
            Me.columnAcSubsidiaryTemplateMDesc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. Required columns must be filled before it is added, or
        ''' adding it throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCompanySubsidiaryAsRow() As AcCompanySubsidiaryAsRow
            Return CType(Me.NewRow,AcCompanySubsidiaryAsRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class for every new row; returning the typed class is what makes the
        ''' row casts elsewhere in this table hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCompanySubsidiaryAsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type used by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCompanySubsidiaryAsRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, so plain RowChanged subscribers run before the typed
        ''' event. The check on the event's implicit backing field skips building event arguments
        ''' when no typed handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCompanySubsidiaryAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCompanySubsidiaryAsRowChanged(Me, New AcCompanySubsidiaryAsRowChangeEvent(CType(e.Row,AcCompanySubsidiaryAsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied, so a handler that throws stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCompanySubsidiaryAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCompanySubsidiaryAsRowChanging(Me, New AcCompanySubsidiaryAsRowChangeEvent(CType(e.Row,AcCompanySubsidiaryAsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row argument is already in the Deleted state when this fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCompanySubsidiaryAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCompanySubsidiaryAsRowDeleted(Me, New AcCompanySubsidiaryAsRowChangeEvent(CType(e.Row,AcCompanySubsidiaryAsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, so a handler that throws stops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCompanySubsidiaryAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCompanySubsidiaryAsRowDeleting(Me, New AcCompanySubsidiaryAsRowChangeEvent(CType(e.Row,AcCompanySubsidiaryAsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright rather than marking it Deleted, so no
        ''' pending delete remains for later change processing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCompanySubsidiaryAsRow(ByVal row As AcCompanySubsidiaryAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema-provider method named by the table's XmlSchemaProviderAttribute. It describes the
        ''' table as an optional inline XML Schema section followed by one required diffgram
        ''' element. Fixed attributes name the dataset namespace and the table class. It registers
        ''' the dataset schema in xs the same way GetTypedDataSetSchema does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21740AcCompanySubsidiaryAsDM = New ims21740AcCompanySubsidiaryAsDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema optional, and Decimal.MaxValue is the value used
            ' for unbounded occurrence.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, because its MaxOccurs keeps the default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means any instance of this type must carry exactly this set's
            ' namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCompanySubsidiaryAsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: a schema already present under
            ' this target namespace counts as a match when its serialized bytes run the same
            ' length and the scan reaches the end of s1.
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
            ' The dataset schema is added when no existing schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcCompanySubsidiaryAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, so each property can reach its column object without
        ''' searching by name.
        ''' </summary>
        Private tableAcCompanySubsidiaryAs As AcCompanySubsidiaryAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCompanySubsidiaryAs = CType(Me.Table,AcCompanySubsidiaryAsDataTable)
        End Sub
        
        ''' <summary>
        ''' Required column with no DBNull guard. A new row that has not yet been given a value here
        ''' would raise InvalidCastException on read rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanySubsidiaryAsID() As String
            Get
                Return CType(Me(Me.tableAcCompanySubsidiaryAs.AcCompanySubsidiaryAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.AcCompanySubsidiaryAsIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column, read and written directly; writes are checked against the 20-character
        ''' limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCompanySubsidiaryAs.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column holding the subsidiary's company ID, with the same 20-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyIDSubsidiary() As String
            Get
                Return CType(Me(Me.tableAcCompanySubsidiaryAs.AcCompanyIDSubsidiaryColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.AcCompanyIDSubsidiaryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required one-character column, stored as a String rather than a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcCompanySubsidiaryAs.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column. Call IsAcSubsidiaryTemplateMIDNull before reading it, because a DBNull
        ''' value cannot be cast to String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSubsidiaryTemplateMID() As String
            Get
                Try 
                    ' The cast of DBNull to String throws InvalidCastException, which is rethrown
                    ' below as StrongTypingException naming the column.
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSubsidiaryTemplateMID' in table 'AcCompanySubsidiaryAs' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' To store DBNull, use SetAcSubsidiaryTemplateMIDNull rather than this setter.
                Me(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column; check IsCreateByNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCompanySubsidiaryAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Date column. A DBNull value cannot become a Date, so reading it without
        ''' checking IsCreateDateNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCompanySubsidiaryAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column; check IsEditByNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCompanySubsidiaryAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Date column; check IsEditDateNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCompanySubsidiaryAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer column, so it has no DBNull guard and no null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySubsidiaryAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column of up to 100 characters; check IsAcCompanyNameNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.AcCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyName' in table 'AcCompanySubsidiaryAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.AcCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column of up to 100 characters; check IsSubsidiaryCompanyNameNull before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubsidiaryCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.SubsidiaryCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubsidiaryCompanyName' in table 'AcCompanySubsidiaryAs' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.SubsidiaryCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column of up to 100 characters; check IsAcSubsidiaryTemplateMDescNull before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSubsidiaryTemplateMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSubsidiaryTemplateMDesc' in table 'AcCompanySubsidiaryAs' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the eight nullable columns has an Is...Null and Set...Null pair, and the five
        ''' required columns have none. This check is the way to avoid the StrongTypingException
        ''' thrown by the matching getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSubsidiaryTemplateMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMIDColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull is allowed here only because this column keeps AllowDBNull at its default
        ''' of True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSubsidiaryTemplateMIDNull()
            Me(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the CreateBy getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Clears CreateBy by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcCompanySubsidiaryAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the CreateDate getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears CreateDate; afterwards its getter throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcCompanySubsidiaryAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the EditBy getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Clears EditBy by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcCompanySubsidiaryAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the EditDate getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears EditDate; afterwards its getter throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcCompanySubsidiaryAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the AcCompanyName getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.AcCompanyNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcCompanyName by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            Me(Me.tableAcCompanySubsidiaryAs.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the SubsidiaryCompanyName getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubsidiaryCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.SubsidiaryCompanyNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears SubsidiaryCompanyName by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubsidiaryCompanyNameNull()
            Me(Me.tableAcCompanySubsidiaryAs.SubsidiaryCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the AcSubsidiaryTemplateMDesc getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSubsidiaryTemplateMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMDescColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcSubsidiaryTemplateMDesc by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSubsidiaryTemplateMDescNull()
            Me(Me.tableAcCompanySubsidiaryAs.AcSubsidiaryTemplateMDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcCompanySubsidiaryAsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event concerns; the table's On... overrides cast it from the base
        ''' event arguments.
        ''' </summary>
        Private eventRow As AcCompanySubsidiaryAsRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On... overrides, only when a typed handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcCompanySubsidiaryAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row the event concerns. For the Deleted event its current values can no longer be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcCompanySubsidiaryAsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which kind of change raised the event.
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

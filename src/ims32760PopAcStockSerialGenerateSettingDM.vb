' Holds rows of a settings table as an in-memory DataSet with one typed table, typed rows and a
' typed row-change event argument; every column (ID, description, active and default flags,
' allowed and placeholder characters, pattern, sample output) is a string. The dataset's InitClass
' creates the table, and the table's InitClass defines the columns and makes the ID a unique
' primary key. Each row reads and writes its cells through column fields cached on the table.
' Those cached table and column references have to be rebound by InitVars whenever the underlying
' collections are rebuilt: after cloning, after binary or XML deserialization and after a table or
' relation is removed. Shared schema-provider functions describe the dataset and the table to XML
' serialization, and each adds the dataset schema to a schema set only when no byte-identical copy
' is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("ims32760PopAcStockSerialGenerateSettingDM"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class ims32760PopAcStockSerialGenerateSettingDM
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the single table. It is set by InitClass or looked up by name in
    ''' InitVars, and it is Nothing after the table is removed or when a deserialized schema lacked
    ''' it.
    ''' </summary>
    Private tableAcvw_popAcStockSerialGenerateSetting As Acvw_popAcStockSerialGenerateSettingDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, and InitClass sets the same value again. It lives only on this
    ''' instance, which is why Clone copies it over explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty dataset. BeginInit and EndInit bracket InitClass so the table is created and
    ''' added as one initialization. The SchemaChanged handler is attached afterwards; it only
    ''' reacts to removals, so the add done inside InitClass does not concern it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base not to build the schema from info itself, so this constructor
        ' chooses the route.
        MyBase.New(info, context, False)
        ' With the binary format the base has already restored the tables. InitVars(False)
        ' therefore only rebinds the table field and skips the column lookups, the handlers are
        ' attached, and the XML route below is not taken.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text stored under the XmlSchema entry drives both XML branches below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' IncludeSchema route: the schema is read into a plain DataSet first so the typed table
        ' can be built from the named table found there. The typed table is added empty and the
        ' dataset-level settings are copied. Merge with MissingSchemaAction.Add then brings in the
        ' columns. InitVars must come last, because before Merge the typed table has no columns
        ' and every column field would be bound to Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table of this name, no typed table is added and the typed
            ' property stays Nothing.
            If (Not (ds.Tables("Acvw_popAcStockSerialGenerateSetting")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcStockSerialGenerateSettingDataTable(ds.Tables("Acvw_popAcStockSerialGenerateSetting")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Otherwise the schema text is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after the schema is in place, so the rows have tables and columns
        ' to land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, after all the table adds above.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the single table. It returns whatever InitClass or the last InitVars bound,
    ''' which is Nothing once the table has been removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Acvw_popAcStockSerialGenerateSetting() As Acvw_popAcStockSerialGenerateSettingDataTable
        Get
            Return Me.tableAcvw_popAcStockSerialGenerateSetting
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes the per-instance field rather than base state. Clone relies on this getter
    ''' to carry a changed mode over to the copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization; the getter returns the
    ''' base collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same as Tables: hidden from designer serialization, with the base collection returned as is.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Lets the base class rebuild the typed schema on request. It runs the same BeginInit,
    ''' InitClass and EndInit sequence as the public constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' The base clone copies the structure without rows. The copy's table field is then rebound
    ''' from the copy's own Tables by InitVars, and the schema mode is copied because it lives in a
    ''' field of this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims32760PopAcStockSerialGenerateSettingDM = CType(MyBase.Clone, ims32760PopAcStockSerialGenerateSettingDM)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designers from writing out the Tables collection; InitClass re-creates
    ''' the table instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not written out by designers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads the dataset through XML serialization. In the IncludeSchema case Reset drops the
    ''' current table first: adding the incoming table under the same name next to the existing one
    ''' would raise DuplicateNameException. The rebuild then follows the same order as the
    ''' deserialization constructor, ending with InitVars once Merge has supplied the columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' A document without this table leaves the typed property Nothing after InitVars.
            If (Not (ds.Tables("Acvw_popAcStockSerialGenerateSetting")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcStockSerialGenerateSettingDataTable(ds.Tables("Acvw_popAcStockSerialGenerateSetting")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an inline schema, the XML is read into the existing typed table and the
            ' fields are rebound afterwards.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Writes this dataset's schema to memory and parses it back as an XmlSchema object for the
    ''' schema providers below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required; reading from the end position would see an empty stream.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Full rebind: the table field and all eight column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Looks the table up by name, so a table stored under that name must be of the typed class or
    ''' the cast fails. initTable False rebinds only the table reference; True also refreshes its
    ''' column fields, but only when the table exists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcvw_popAcStockSerialGenerateSetting = CType(MyBase.Tables("Acvw_popAcStockSerialGenerateSetting"), Acvw_popAcStockSerialGenerateSettingDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcvw_popAcStockSerialGenerateSetting) Is Nothing) Then
                Me.tableAcvw_popAcStockSerialGenerateSetting.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset name and creates the single table. EnforceConstraints True makes the ID
    ''' uniqueness and non-null rules apply while rows are added or changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims32760PopAcStockSerialGenerateSettingDM"
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcStockSerialGenerateSetting = New Acvw_popAcStockSerialGenerateSettingDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcStockSerialGenerateSetting)
    End Sub

    ''' <summary>
    ''' False keeps designers from persisting the contents of the typed table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcvw_popAcStockSerialGenerateSetting() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals matter, because an add leaves the old table reference valid. For example,
    ''' Tables.Remove of this table fires Remove, InitVars finds no table by name, and the field
    ''' becomes Nothing instead of still pointing at the detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Returns a complex type that wraps any element of the dataset's namespace, and registers the
    ''' dataset schema in xs. If xs already holds schemas for the same target namespace, each is
    ''' serialized and compared byte by byte with this one, and a match returns early without adding
    ''' a duplicate. For example, with two 120-byte schemas that differ at byte 40, the loop stops
    ''' at position 41, the next candidate is tried, and if none matches the schema is added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the namespace and schema; it is only read from.
        Dim ds As ims32760PopAcStockSerialGenerateSettingDM = New ims32760PopAcStockSerialGenerateSettingDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The serialized form of this schema is written once into s1 and reused for every
        ' comparison.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is cleared before each candidate so bytes from the previous schema do not
                    ' remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas whose serialized lengths differ are skipped without a byte
                    ' comparison.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 means every compared byte matched, so the
                        ' existing schema is reused.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' Both streams are closed on every exit, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs has no schema for this namespace or none of them matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub Acvw_popAcStockSerialGenerateSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcStockSerialGenerateSettingRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Acvw_popAcStockSerialGenerateSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcStockSerialGenerateSettingRow)

        ''' <summary>
        ''' The column fields are created by InitClass for a new table and re-looked-up by name in
        ''' InitVars after cloning or deserialization. The row properties and the Column accessors
        ''' read them.
        ''' </summary>
        Private columnAcStockSerialGenerateSettingID As Global.System.Data.DataColumn

        Private columnAcStockSerialGenerateSettingDesc As Global.System.Data.DataColumn

        Private columnIsActive As Global.System.Data.DataColumn

        Private columnIsDefault As Global.System.Data.DataColumn

        Private columnAllowedChars As Global.System.Data.DataColumn

        Private columnPlaceholderChar As Global.System.Data.DataColumn

        Private columnSerialNumberPattern As Global.System.Data.DataColumn

        Private columnSampleOutput As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass, so the columns and the constraint are added to a table
        ''' that already carries the name the dataset uses for lookups in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Acvw_popAcStockSerialGenerateSetting"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, not columns or rows; those arrive later through Merge
        ''' in the dataset. CaseSensitive, Locale and Namespace are copied only where the source
        ''' differs from its own DataSet, so otherwise the new table follows the dataset it joins.
        ''' The source must belong to a DataSet, because table.DataSet is dereferenced. Locales are
        ''' compared by their ToString culture name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
        ''' The base restores the columns and rows; InitVars then binds the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' The eight Column accessors return the bound fields. After an InitVars that did not find
        ''' a column name, the matching accessor returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockSerialGenerateSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSerialGenerateSettingID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockSerialGenerateSettingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSerialGenerateSettingDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDefault
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AllowedCharsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowedChars
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PlaceholderCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceholderChar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SerialNumberPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumberPattern
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SampleOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleOutput
            End Get
        End Property

        ''' <summary>
        ''' Counts the entries in Rows, which include rows marked Deleted until changes are
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count minus 1; anything else raises the exception that Rows
        ''' throws. The cast holds for rows made through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcStockSerialGenerateSettingRow
            Get
                Return CType(Me.Rows(index), Acvw_popAcStockSerialGenerateSettingRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On... overrides below, after the base DataTable
        ''' events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event Acvw_popAcStockSerialGenerateSettingRowChanging As Acvw_popAcStockSerialGenerateSettingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event Acvw_popAcStockSerialGenerateSettingRowChanged As Acvw_popAcStockSerialGenerateSettingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event Acvw_popAcStockSerialGenerateSettingRowDeleting As Acvw_popAcStockSerialGenerateSettingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event Acvw_popAcStockSerialGenerateSettingRowDeleted As Acvw_popAcStockSerialGenerateSettingRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add rejects a row that already belongs to a table, and one that breaks the ID
        ''' rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcvw_popAcStockSerialGenerateSettingRow(ByVal row As Acvw_popAcStockSerialGenerateSettingRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values map by position to the column order set in InitClass. For example, adding ("S1",
        ''' "Main", "Y", Nothing, Nothing, Nothing, Nothing, Nothing) stores DBNull in the five
        ''' Nothing slots, since those columns have no DefaultValue. A second call with "S1" is
        ''' refused by the unique constraint. An IsActive of "Yes" exceeds MaxLength 1. A Nothing ID
        ''' or description is refused because those columns disallow DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcvw_popAcStockSerialGenerateSettingRow(ByVal AcStockSerialGenerateSettingID As String, ByVal AcStockSerialGenerateSettingDesc As String, ByVal IsActive As String, ByVal IsDefault As String, ByVal AllowedChars As String, ByVal PlaceholderChar As String, ByVal SerialNumberPattern As String, ByVal SampleOutput As String) As Acvw_popAcStockSerialGenerateSettingRow
            Dim rowAcvw_popAcStockSerialGenerateSettingRow As Acvw_popAcStockSerialGenerateSettingRow = CType(Me.NewRow, Acvw_popAcStockSerialGenerateSettingRow)
            Dim columnValuesArray() As Object = New Object() {AcStockSerialGenerateSettingID, AcStockSerialGenerateSettingDesc, IsActive, IsDefault, AllowedChars, PlaceholderChar, SerialNumberPattern, SampleOutput}
            rowAcvw_popAcStockSerialGenerateSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcStockSerialGenerateSettingRow)
            Return rowAcvw_popAcStockSerialGenerateSettingRow
        End Function

        ''' <summary>
        ''' Uses the primary key set up in InitClass and returns Nothing when no row has the ID. The
        ''' string match follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcStockSerialGenerateSettingID(ByVal AcStockSerialGenerateSettingID As String) As Acvw_popAcStockSerialGenerateSettingRow
            Return CType(Me.Rows.Find(New Object() {AcStockSerialGenerateSettingID}), Acvw_popAcStockSerialGenerateSettingRow)
        End Function

        ''' <summary>
        ''' The copy's columns are its own objects, so InitVars rebinds its fields from its Columns
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcStockSerialGenerateSettingDataTable = CType(MyBase.Clone, Acvw_popAcStockSerialGenerateSettingDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations that create new tables, such as Clone, produce this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcStockSerialGenerateSettingDataTable()
        End Function

        ''' <summary>
        ''' Each lookup by name returns Nothing for an absent column, so this must run after the
        ''' columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcStockSerialGenerateSettingID = MyBase.Columns("AcStockSerialGenerateSettingID")
            Me.columnAcStockSerialGenerateSettingDesc = MyBase.Columns("AcStockSerialGenerateSettingDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnIsDefault = MyBase.Columns("IsDefault")
            Me.columnAllowedChars = MyBase.Columns("AllowedChars")
            Me.columnPlaceholderChar = MyBase.Columns("PlaceholderChar")
            Me.columnSerialNumberPattern = MyBase.Columns("SerialNumberPattern")
            Me.columnSampleOutput = MyBase.Columns("SampleOutput")
        End Sub

        ''' <summary>
        ''' The add order fixes the ItemArray positions used by the eight-value
        ''' AddAcvw_popAcStockSerialGenerateSettingRow overload. Changing one means changing the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnAcStockSerialGenerateSettingID = New Global.System.Data.DataColumn("AcStockSerialGenerateSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSerialGenerateSettingID)
            Me.columnAcStockSerialGenerateSettingDesc = New Global.System.Data.DataColumn("AcStockSerialGenerateSettingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSerialGenerateSettingDesc)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnIsDefault = New Global.System.Data.DataColumn("IsDefault", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDefault)
            Me.columnAllowedChars = New Global.System.Data.DataColumn("AllowedChars", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowedChars)
            Me.columnPlaceholderChar = New Global.System.Data.DataColumn("PlaceholderChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceholderChar)
            Me.columnSerialNumberPattern = New Global.System.Data.DataColumn("SerialNumberPattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumberPattern)
            Me.columnSampleOutput = New Global.System.Data.DataColumn("SampleOutput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleOutput)
            ' The True flag makes this constraint the table's PrimaryKey, which Rows.Find in
            ' FindByAcStockSerialGenerateSettingID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcShelfType", New Global.System.Data.DataColumn() {Me.columnAcStockSerialGenerateSettingID}, True))
            Me.columnAcStockSerialGenerateSettingID.AllowDBNull = False
            Me.columnAcStockSerialGenerateSettingID.Unique = True
            Me.columnAcStockSerialGenerateSettingID.Caption = "Serial Number Generate Pattern ID"
            ' Enforced on set, so a 21-character ID is rejected.
            Me.columnAcStockSerialGenerateSettingID.MaxLength = 20
            Me.columnAcStockSerialGenerateSettingDesc.AllowDBNull = False
            Me.columnAcStockSerialGenerateSettingDesc.Caption = "Description"
            ' ID, description and IsActive are required. IsDefault and the four pattern columns
            ' accept DBNull, which is why only those five have Is...Null and Set...Null helpers
            ' and guarded getters.
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.MaxLength = 1
            Me.columnAllowedChars.Caption = "Allowed Chars"
            Me.columnPlaceholderChar.Caption = "Placeholder Char"
            Me.columnSerialNumberPattern.Caption = "Serial Number Pattern"
            Me.columnSampleOutput.Caption = "Sample Output"
        End Sub

        ''' <summary>
        ''' Returns a detached row with every cell at its default. ID, description and IsActive must
        ''' be filled before the row is passed to AddAcvw_popAcStockSerialGenerateSettingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcvw_popAcStockSerialGenerateSettingRow() As Acvw_popAcStockSerialGenerateSettingRow
            Return CType(Me.NewRow, Acvw_popAcStockSerialGenerateSettingRow)
        End Function

        ''' <summary>
        ''' The base calls this for every row it creates, so NewRow and the Rows collection yield
        ''' the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcStockSerialGenerateSettingRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcStockSerialGenerateSettingRow)
        End Function

        ''' <summary>
        ''' The base runs first so plain RowChanged handlers still fire. The Nothing check skips
        ''' building the typed argument when the typed event has no subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcStockSerialGenerateSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockSerialGenerateSettingRowChanged(Me, New Acvw_popAcStockSerialGenerateSettingRowChangeEvent(CType(e.Row, Acvw_popAcStockSerialGenerateSettingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for the event raised before a change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcStockSerialGenerateSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockSerialGenerateSettingRowChanging(Me, New Acvw_popAcStockSerialGenerateSettingRowChangeEvent(CType(e.Row, Acvw_popAcStockSerialGenerateSettingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern after a row is deleted; the row in the argument is already in the Deleted
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcStockSerialGenerateSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockSerialGenerateSettingRowDeleted(Me, New Acvw_popAcStockSerialGenerateSettingRowChangeEvent(CType(e.Row, Acvw_popAcStockSerialGenerateSettingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcStockSerialGenerateSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockSerialGenerateSettingRowDeleting(Me, New Acvw_popAcStockSerialGenerateSettingRowChangeEvent(CType(e.Row, Acvw_popAcStockSerialGenerateSettingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending delete remains among the table's changes; row.Delete is the call that
        ''' leaves one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcvw_popAcStockSerialGenerateSettingRow(ByVal row As Acvw_popAcStockSerialGenerateSettingRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes the table as a complex type: a lax sequence of zero or more XML Schema
        ''' elements (Decimal.MaxValue stands for unbounded), followed by one required diffgram
        ''' element. Two fixed attributes carry the dataset namespace and the table class name. The
        ''' dataset schema is then added to xs under the same byte-for-byte duplicate check as
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims32760PopAcStockSerialGenerateSettingDM = New ims32760PopAcStockSerialGenerateSettingDM()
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
            attribute2.FixedValue = "Acvw_popAcStockSerialGenerateSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema for the whole dataset is registered, not one for this table alone.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Every byte of s1 was matched, so the schema already in xs is reused.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are closed on both the early-return path and the normal path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class Acvw_popAcStockSerialGenerateSettingRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, cached once in the constructor and used by every property to reach
        ''' its column field.
        ''' </summary>
        Private tableAcvw_popAcStockSerialGenerateSetting As Acvw_popAcStockSerialGenerateSettingDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder, so Me.Table is the typed
        ''' table and the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcStockSerialGenerateSetting = CType(Me.Table, Acvw_popAcStockSerialGenerateSettingDataTable)
        End Sub

        ''' <summary>
        ''' ID cell. The column disallows DBNull, so the getter has no null guard, and with Option
        ''' Strict Off the value is converted by CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockSerialGenerateSettingID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AcStockSerialGenerateSettingIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AcStockSerialGenerateSettingIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Description cell, also a column that disallows DBNull, so it has no guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockSerialGenerateSettingDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AcStockSerialGenerateSettingDescColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AcStockSerialGenerateSettingDescColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsActive cell: required and limited to one character by the column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property [IsActive]() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.IsActiveColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.IsActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell makes CType to String raise InvalidCastException, which is rethrown as
        ''' StrongTypingException with the cast error as its inner exception. For example, after
        ''' SetIsDefaultNull, IsIsDefaultNull returns True and this getter throws, so callers check
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property [IsDefault]() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.IsDefaultColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDefault' in table 'Acvw_popAcStockSerialGenerateSetting' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.IsDefaultColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull guard as IsDefault; check IsAllowedCharsNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AllowedChars() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AllowedCharsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowedChars' in table 'Acvw_popAcStockSerialGenerateSetting'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AllowedCharsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull guard; check IsPlaceholderCharNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PlaceholderChar() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.PlaceholderCharColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceholderChar' in table 'Acvw_popAcStockSerialGenerateSetti" & _
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.PlaceholderCharColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull guard; check IsSerialNumberPatternNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SerialNumberPattern() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.SerialNumberPatternColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumberPattern' in table 'Acvw_popAcStockSerialGenerate" & _
                            "Setting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.SerialNumberPatternColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull guard; check IsSampleOutputNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SampleOutput() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_popAcStockSerialGenerateSetting.SampleOutputColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleOutput' in table 'Acvw_popAcStockSerialGenerateSetting'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcvw_popAcStockSerialGenerateSetting.SampleOutputColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the cell holds DBNull, the case in which the IsDefault getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsDefaultNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockSerialGenerateSetting.IsDefaultColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the IsDefault getter throws until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsDefaultNull()
            Me(Me.tableAcvw_popAcStockSerialGenerateSetting.IsDefaultColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether the AllowedChars getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAllowedCharsNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockSerialGenerateSetting.AllowedCharsColumn)
        End Function

        ''' <summary>
        ''' Clears AllowedChars to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAllowedCharsNull()
            Me(Me.tableAcvw_popAcStockSerialGenerateSetting.AllowedCharsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether the PlaceholderChar getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPlaceholderCharNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockSerialGenerateSetting.PlaceholderCharColumn)
        End Function

        ''' <summary>
        ''' Clears PlaceholderChar to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPlaceholderCharNull()
            Me(Me.tableAcvw_popAcStockSerialGenerateSetting.PlaceholderCharColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether the SerialNumberPattern getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSerialNumberPatternNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockSerialGenerateSetting.SerialNumberPatternColumn)
        End Function

        ''' <summary>
        ''' Clears SerialNumberPattern to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSerialNumberPatternNull()
            Me(Me.tableAcvw_popAcStockSerialGenerateSetting.SerialNumberPatternColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether the SampleOutput getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSampleOutputNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockSerialGenerateSetting.SampleOutputColumn)
        End Function

        ''' <summary>
        ''' Clears SampleOutput to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSampleOutputNull()
            Me(Me.tableAcvw_popAcStockSerialGenerateSetting.SampleOutputColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class Acvw_popAcStockSerialGenerateSettingRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As Acvw_popAcStockSerialGenerateSettingRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's four On... overrides from the base event's row, cast to the typed
        ''' row, and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As Acvw_popAcStockSerialGenerateSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As Acvw_popAcStockSerialGenerateSettingRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

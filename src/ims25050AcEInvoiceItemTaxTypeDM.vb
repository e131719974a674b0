' Holds a typed DataSet with one table, AcEInvoiceItemTaxType, whose rows have a string key of up
' to 20 characters, a required description, a required one-character IsActive value, optional
' audit user and date fields, and a required integer stamp. The outer DataSet builds its table in
' InitClass. Every path that rebuilds the table set calls InitVars so the cached table field
' points at the table now in Tables: deserialization, XML reading, cloning, or a table removal
' seen by SchemaChanged. The table class caches its eight DataColumn objects, the row class reads
' each typed property through them, and the table re-raises the base row events as typed events.
' Both classes publish their XML schema through shared provider methods, which add the DataSet
' schema to a schema set only if no matching schema is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25050AcEInvoiceItemTaxTypeDM"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class ims25050AcEInvoiceItemTaxTypeDM
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it and InitVars refreshes it. It
    ''' is Nothing after InitVars whenever Tables holds no table named AcEInvoiceItemTaxType, and
    ''' the AcEInvoiceItemTaxType property then returns Nothing.
    ''' </summary>
    Private tableAcEInvoiceItemTaxType As AcEInvoiceItemTaxTypeDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode property. InitClass sets it to
    ''' IncludeSchema again, so every new instance reports IncludeSchema until a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty instance holding the typed table from InitClass, then starts watching the
    ''' table and relation collections so that later removals re-bind the cached field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket InitClass so that the table, its columns and its
        ' primary-key constraint are set up as one initialization step.
        Me.BeginInit()
        Me.InitClass()
        ' The handler is attached only after InitClass has added the table, so that addition never
        ' reaches SchemaChanged. One handler serves both collections.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor with two paths. With binary format, the base has already rebuilt
    ''' the tables, so only the cached field is bound. With XML format, the schema string is read
    ''' first, then the row data, then the change handler is attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base constructor not to build the schema itself, which leaves schema
        ' restoration to the branches below.
        MyBase.New(info, context, False)
        ' The typed table's own deserialization constructor already calls its InitVars, so
        ' InitVars(False) binds only the DataSet's table field and skips re-binding the columns.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In XML format the schema arrives as a string stored under the key XmlSchema, and it must
        ' be in place before the data in GetSerializationData can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema, the schema is first loaded into a scratch DataSet so the known table
        ' can be wrapped in AcEInvoiceItemTaxTypeDataTable rather than arriving as a plain
        ' DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table of this name, no typed table is added, and the
            ' Merge below brings in whatever tables the schema does define.
            If (Not (ds.Tables("AcEInvoiceItemTaxType")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceItemTaxTypeDataTable(ds.Tables("AcEInvoiceItemTaxType")))
            End If
            ' Dataset-level settings are copied from the scratch copy before the Merge, so the
            ' merged schema takes on the incoming name, prefix, namespace, locale, case rule and
            ' constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' False turns off preserveChanges. MissingSchemaAction.Add adds any table or column
            ' that exists only in the incoming schema, which fills in the columns of the typed
            ' table just added.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' The table and column objects on this path come from the Merge, not from InitClass,
            ' so both the table field and the column fields are re-bound by name here.
            Me.InitVars()
        Else
            ' In ExcludeSchema mode, the schema string is read straight into this instance without
            ' the scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the columns exist, since rows are matched to columns by
        ' name.
        Me.GetSerializationData(info, context)
        ' The handler is attached last so that the table additions made while restoring the schema
        ' never run SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the one table. It returns the cached field rather than looking the table up,
    ''' so it relies on InitVars having run after any change to Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcEInvoiceItemTaxType() As AcEInvoiceItemTaxTypeDataTable
        Get
            Return Me.tableAcEInvoiceItemTaxType
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            ' This only stores the value. The base DataSet reads it when serializing to decide
            ' whether the schema travels with the data.
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization. It returns the
            ' same base collection, so changes made through it still raise CollectionChanged.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Like Tables, this is hidden from designer serialization and returns the base
            ' collection unchanged.
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Runs InitClass inside an init bracket when the base DataSet asks a derived instance to set
    ''' itself up, so that the instance gets the typed table and default settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the structure but not the rows. InitVars then points the copy's
        ' cached fields at the copy's own table and columns instead of at this instance's.
        Dim cln As ims25050AcEInvoiceItemTaxTypeDM = CType(MyBase.Clone, ims25050AcEInvoiceItemTaxTypeDM)
        cln.InitVars()
        ' The mode is held in a private field that the base Clone does not know about, so it is
        ' copied explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out Tables, since InitClass recreates the
        ' table whenever an instance is built.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as ShouldSerializeTables: relations are never written out by designers.
        Return False
    End Function

    ''' <summary>
    ''' Replaces the whole content with what the XML reader holds. It follows the same scratch-copy
    ''' and Merge pattern as the deserialization constructor when the XML carries its schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' This inspects the XML itself to decide whether it carries an inline schema, instead of
        ' consulting the SchemaSerializationMode property.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every table, including the one from InitClass. The removal fires
            ' SchemaChanged, which leaves the cached field Nothing until InitVars at the end of
            ' this branch.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Here ReadXml loads both the schema and the rows into the scratch DataSet, so the
            ' Merge below carries the data as well as the structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcEInvoiceItemTaxType")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceItemTaxTypeDataTable(ds.Tables("AcEInvoiceItemTaxType")))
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
            ' Without an inline schema, the XML is read into the existing typed table, and
            ' InitVars then re-binds the fields in case reading changed the table set.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces an XmlSchema object for this DataSet by writing the schema text to memory and
    ''' parsing it back. Both schema provider methods depend on this.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 with no encoding
        ' attribute.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound because writing leaves its position at the end, and reading
        ' from there would find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' The default form re-binds both the table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A table that is missing gives Nothing, which the cast lets through. A table of this name
        ' that is not an AcEInvoiceItemTaxTypeDataTable makes the cast throw InvalidCastException.
        Me.tableAcEInvoiceItemTaxType = CType(MyBase.Tables("AcEInvoiceItemTaxType"), AcEInvoiceItemTaxTypeDataTable)
        ' InitTable False skips the column re-binding. The binary deserialization path uses it
        ' because the table has already bound its own columns there.
        If (initTable = True) Then
            If (Not (Me.tableAcEInvoiceItemTaxType) Is Nothing) Then
                Me.tableAcEInvoiceItemTaxType.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, prefix, constraint enforcement and schema mode, then creates the one
    ''' typed table and adds it to Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims25050AcEInvoiceItemTaxTypeDM"
        Me.Prefix = ""
        ' With constraints enforced, the primary key on the ID column is checked on every add and
        ' on every key change, not only when data is saved.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor builds its columns and its key, so the table is
        ' complete before it is added.
        Me.tableAcEInvoiceItemTaxType = New AcEInvoiceItemTaxTypeDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceItemTaxType)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcEInvoiceItemTaxType() As Boolean
        ' False keeps the typed table property out of designer serialization, for the same reason
        ' as ShouldSerializeTables.
        Return False
    End Function

    ''' <summary>
    ''' Change handler shared by Tables and Relations. Only removals trigger a re-bind, so any code
    ''' path that adds a table must call InitVars itself, as the deserialization and ReadXml paths
    ''' do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' After a removal the cached field could point at a table that is no longer in Tables.
        ' InitVars looks the name up again and sets the field to Nothing if the table is gone.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named in XmlSchemaProviderAttribute. It returns a complex type whose content
    ''' is any element from this DataSet's namespace, and it adds the full DataSet schema to xs
    ''' unless an equal schema for the same target namespace is already present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' This is a throwaway instance, built only to supply the namespace and the schema.
        Dim ds As ims25050AcEInvoiceItemTaxTypeDM = New ims25050AcEInvoiceItemTaxTypeDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate check is needed only when xs already holds schemas for this target
        ' namespace. Otherwise the schema is added straight away below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once to s1. Each existing schema for the
                ' namespace is then written to s2, so the two can be compared byte by byte.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each write so that an earlier, longer schema leaves
                    ' no trailing bytes behind.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, and only streams of equal length go on to the
                    ' byte-by-byte comparison.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' The loop has no body because both ReadByte calls in the condition
                        ' advance the streams. For example, with two 1,000-byte schemas that first
                        ' differ at index 10, the loop stops with s1.Position at 11, and the next
                        ' candidate is tried.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' s1 reaching its end counts as a match, so type is returned and dsSchema
                        ' is not added to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' Both streams are closed in Finally, which also runs on the early Return inside
                ' the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' This is reached when xs has no schema for the namespace, or when no existing schema
        ' compared as equal.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the four typed row events of the table. The argument carries the typed
    ''' row and the DataRowAction taken from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcEInvoiceItemTaxTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AcEInvoiceItemTaxTypeRowChangeEvent)

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AcEInvoiceItemTaxTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceItemTaxTypeRow)

        ''' <summary>
        ''' Typed table class. InitClass creates the column fields below for a new table, and
        ''' InitVars re-binds them by name when the table comes from deserialization, Clone or a
        ''' Merge. The row properties index through these fields, so each must refer to a column of
        ''' this table.
        ''' </summary>
        Private columnAcEInvoiceItemTaxTypeID As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemTaxTypeDesc As Global.System.Data.DataColumn

        Private columnIsActive As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            ' TableName is set before InitClass, and it matches the name the DataSet looks up in
            ' InitVars and in its XML reading paths.
            MyBase.New()
            Me.TableName = "AcEInvoiceItemTaxType"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies the table-level settings of a table read from an incoming schema, but creates no
        ''' columns. The caller's Merge supplies the columns afterwards, and InitVars binds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' This reads table.DataSet, so the source table must belong to a DataSet, as the
            ' tables passed from the scratch copies do. Case sensitivity, locale and namespace are
            ' copied only where the table differs from its DataSet, so inherited values stay
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns and rows, and InitVars then binds the cached column
            ' fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcEInvoiceItemTaxTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceItemTaxTypeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcEInvoiceItemTaxTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceItemTaxTypeDesc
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
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every entry in Rows, which includes rows marked Deleted that have
                ' not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEInvoiceItemTaxTypeRow
            Get
                ' The index is a position in Rows. An index out of range throws from the
                ' collection, and a row marked Deleted is still returned.
                Return CType(Me.Rows(index), AcEInvoiceItemTaxTypeRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, and only when at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcEInvoiceItemTaxTypeRowChanging As AcEInvoiceItemTaxTypeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcEInvoiceItemTaxTypeRowChanged As AcEInvoiceItemTaxTypeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcEInvoiceItemTaxTypeRowDeleting As AcEInvoiceItemTaxTypeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcEInvoiceItemTaxTypeRowDeleted As AcEInvoiceItemTaxTypeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcEInvoiceItemTaxTypeRow(ByVal row As AcEInvoiceItemTaxTypeRow)
            ' The row must come from NewAcEInvoiceItemTaxTypeRow on this table. Adding it checks
            ' the primary key and the DBNull and length rules.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcEInvoiceItemTaxTypeRow(ByVal AcEInvoiceItemTaxTypeID As String, ByVal AcEInvoiceItemTaxTypeDesc As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcEInvoiceItemTaxTypeRow
            ' The values are assigned through ItemArray by position. The argument order must
            ' therefore match the column order in InitClass: ID first, Stamp last.
            Dim rowAcEInvoiceItemTaxTypeRow As AcEInvoiceItemTaxTypeRow = CType(Me.NewRow, AcEInvoiceItemTaxTypeRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceItemTaxTypeID, AcEInvoiceItemTaxTypeDesc, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcEInvoiceItemTaxTypeRow.ItemArray = columnValuesArray
            ' Adding enforces the key, so a second row with an existing ID throws
            ' ConstraintException. An ID longer than 20 characters is rejected by MaxLength when
            ' ItemArray is assigned.
            Me.Rows.Add(rowAcEInvoiceItemTaxTypeRow)
            Return rowAcEInvoiceItemTaxTypeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcEInvoiceItemTaxTypeID(ByVal AcEInvoiceItemTaxTypeID As String) As AcEInvoiceItemTaxTypeRow
            ' Find searches the primary key created by the UniqueConstraint in InitClass, with
            ' case matching that follows CaseSensitive. It returns Nothing when no row has that
            ' ID.
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceItemTaxTypeID}), AcEInvoiceItemTaxTypeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Same as the DataSet Clone: the copy has the structure but no rows, and its column
            ' fields must be re-bound to its own columns.
            Dim cln As AcEInvoiceItemTaxTypeDataTable = CType(MyBase.Clone, AcEInvoiceItemTaxTypeDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' This lets the base Clone and Copy create this typed class instead of a plain
            ' DataTable, which the casts in Clone rely on.
            Return New AcEInvoiceItemTaxTypeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Columns are bound by name, and a column that is missing leaves its field Nothing.
            Me.columnAcEInvoiceItemTaxTypeID = MyBase.Columns("AcEInvoiceItemTaxTypeID")
            Me.columnAcEInvoiceItemTaxTypeDesc = MyBase.Columns("AcEInvoiceItemTaxTypeDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray order used by the
            ' value overload of AddAcEInvoiceItemTaxTypeRow.
            Me.columnAcEInvoiceItemTaxTypeID = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID)
            Me.columnAcEInvoiceItemTaxTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc)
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
            ' True makes this constraint the table's primary key, which is what Rows.Find in
            ' FindByAcEInvoiceItemTaxTypeID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEInvoiceItemTaxType", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceItemTaxTypeID}, True))
            ' The ID, description, IsActive and Stamp columns reject DBNull. The four audit
            ' columns allow it, which is why only those four have IsNull and SetNull members in
            ' the row class.
            Me.columnAcEInvoiceItemTaxTypeID.AllowDBNull = False
            Me.columnAcEInvoiceItemTaxTypeID.Unique = True
            Me.columnAcEInvoiceItemTaxTypeID.Caption = "E-Invoice Item Tax Type ID"
            ' MaxLength applies to string columns. Assigning a longer string throws instead of
            ' truncating it, so the ID is limited to 20 characters.
            Me.columnAcEInvoiceItemTaxTypeID.MaxLength = 20
            Me.columnAcEInvoiceItemTaxTypeDesc.AllowDBNull = False
            Me.columnAcEInvoiceItemTaxTypeDesc.Caption = "Description"
            Me.columnAcEInvoiceItemTaxTypeDesc.MaxLength = 100
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.Caption = "Active"
            ' IsActive holds at most one character.
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcEInvoiceItemTaxTypeRow() As AcEInvoiceItemTaxTypeRow
            ' The row returned is detached: it has this table's columns but is not in Rows until
            ' one of the Add methods is called.
            Return CType(Me.NewRow, AcEInvoiceItemTaxTypeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow and when rows are loaded, so every row created in this table is an
            ' AcEInvoiceItemTaxTypeRow and the casts in Item and in the event overrides hold.
            Return New AcEInvoiceItemTaxTypeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which it uses when building row
            ' arrays.
            Return GetType(AcEInvoiceItemTaxTypeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the plain RowChanged event run before
            ' handlers of the typed event.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceItemTaxTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceItemTaxTypeRowChanged(Me, New AcEInvoiceItemTaxTypeRowChangeEvent(CType(e.Row, AcEInvoiceItemTaxTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Throwing from a RowChanging handler, plain or typed, cancels the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceItemTaxTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceItemTaxTypeRowChanging(Me, New AcEInvoiceItemTaxTypeRowChangeEvent(CType(e.Row, AcEInvoiceItemTaxTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' When this runs, the row is already marked Deleted, so reading its current values
            ' from a handler throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEInvoiceItemTaxTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceItemTaxTypeRowDeleted(Me, New AcEInvoiceItemTaxTypeRowChangeEvent(CType(e.Row, AcEInvoiceItemTaxTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the row is marked Deleted, so handlers can still read its values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEInvoiceItemTaxTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceItemTaxTypeRowDeleting(Me, New AcEInvoiceItemTaxTypeRowChangeEvent(CType(e.Row, AcEInvoiceItemTaxTypeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcEInvoiceItemTaxTypeRow(ByVal row As AcEInvoiceItemTaxTypeRow)
            ' Remove takes the row out of Rows at once instead of marking it Deleted. The row then
            ' no longer appears in Count or in GetChanges.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table type. The returned type allows any number of XML Schema
        ''' elements followed by at least one diffgram element, and it fixes the namespace and
        ''' tableTypeName attributes. The DataSet schema is added to xs after the same duplicate
        ''' check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This throwaway DataSet supplies the fixed namespace value and the schema registered
            ' below.
            Dim ds As ims25050AcEInvoiceItemTaxTypeDM = New ims25050AcEInvoiceItemTaxTypeDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the schema part appear any number of
            ' times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax validates content that has a matching declaration and skips content that has
            ' none.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part must appear at least once, since its MinOccurs is 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcEInvoiceItemTaxTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This is the same byte comparison as in GetTypedDataSetSchema: an equal schema
            ' already present for the namespace means dsSchema is not added again.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write so no bytes from an earlier schema
                        ' remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The condition alone advances both streams through ReadByte, and the
                            ' loop stops at the first differing byte or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This is reached when no existing schema for the target namespace compared as equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcEInvoiceItemTaxTypeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The table the row was built for, cached once in the constructor. Each property locates
        ''' its column through this field's cached column fields.
        ''' </summary>
        Private tableAcEInvoiceItemTaxType As AcEInvoiceItemTaxTypeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is set and has
            ' the typed class created by NewRowFromBuilder.
            Me.tableAcEInvoiceItemTaxType = CType(Me.Table, AcEInvoiceItemTaxTypeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceItemTaxTypeID() As String
            Get
                ' This getter does not catch InvalidCastException, unlike the getters for the
                ' nullable columns. A DBNull in this column, as in a new row before the ID is
                ' assigned, makes the cast throw InvalidCastException directly.
                Return CType(Me(Me.tableAcEInvoiceItemTaxType.AcEInvoiceItemTaxTypeIDColumn), String)
            End Get
            Set(ByVal value As String)
                ' Setting the key on a row already in the table checks uniqueness at once, so an
                ' ID already used by another row throws ConstraintException.
                Me(Me.tableAcEInvoiceItemTaxType.AcEInvoiceItemTaxTypeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceItemTaxTypeDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceItemTaxType.AcEInvoiceItemTaxTypeDescColumn), String)
            End Get
            Set(ByVal value As String)
                ' The description is limited to 100 characters by MaxLength and cannot be set to
                ' DBNull.
                Me(Me.tableAcEInvoiceItemTaxType.AcEInvoiceItemTaxTypeDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceItemTaxType.IsActiveColumn), String)
            End Get
            Set(ByVal value As String)
                ' Assigning more than one character throws, because IsActive has MaxLength 1.
                Me(Me.tableAcEInvoiceItemTaxType.IsActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                ' A DBNull value fails the cast, and the InvalidCastException is rethrown as
                ' StrongTypingException naming the column. Call IsCreateByNull first to avoid it.
                Try
                    Return CType(Me(Me.tableAcEInvoiceItemTaxType.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcEInvoiceItemTaxType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcEInvoiceItemTaxType.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                ' As with CreateBy, a DBNull date surfaces as StrongTypingException. Check
                ' IsCreateDateNull first.
                Try
                    Return CType(Me(Me.tableAcEInvoiceItemTaxType.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcEInvoiceItemTaxType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcEInvoiceItemTaxType.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                ' A DBNull value is reported as StrongTypingException. Check IsEditByNull first.
                Try
                    Return CType(Me(Me.tableAcEInvoiceItemTaxType.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcEInvoiceItemTaxType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcEInvoiceItemTaxType.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                ' A DBNull date is reported as StrongTypingException. Check IsEditDateNull first.
                Try
                    Return CType(Me(Me.tableAcEInvoiceItemTaxType.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcEInvoiceItemTaxType' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcEInvoiceItemTaxType.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                ' Stamp rejects DBNull once the row is in the table, but a new row whose Stamp has
                ' not been set still fails this cast with InvalidCastException.
                Return CType(Me(Me.tableAcEInvoiceItemTaxType.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcEInvoiceItemTaxType.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            ' True when the column holds DBNull. This is the check to make before reading
            ' CreateBy.
            Return Me.IsNull(Me.tableAcEInvoiceItemTaxType.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            ' Clears the column to DBNull. Afterwards IsCreateByNull returns True and the CreateBy
            ' getter throws StrongTypingException until a value is set again.
            Me(Me.tableAcEInvoiceItemTaxType.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            ' True when CreateDate holds DBNull. Date is a value type with no null, so this is the
            ' only way to learn the value is missing.
            Return Me.IsNull(Me.tableAcEInvoiceItemTaxType.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate, which is allowed because this column accepts DBNull.
            Me(Me.tableAcEInvoiceItemTaxType.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            ' True when EditBy holds DBNull.
            Return Me.IsNull(Me.tableAcEInvoiceItemTaxType.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            ' Clears EditBy to DBNull, after which the getter throws until a value is set.
            Me(Me.tableAcEInvoiceItemTaxType.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            ' True when EditDate holds DBNull.
            Return Me.IsNull(Me.tableAcEInvoiceItemTaxType.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            ' Clears EditDate to DBNull, which is allowed because this column accepts DBNull.
            Me(Me.tableAcEInvoiceItemTaxType.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcEInvoiceItemTaxTypeRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Argument of the typed row events. The row and the action are set once in the constructor
        ''' and can only be read afterwards.
        ''' </summary>
        Private eventRow As AcEInvoiceItemTaxTypeRow

        ''' <summary>
        ''' The base event's DataRowAction, for example Add, Change or Delete, passed through
        ''' unchanged from the base event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcEInvoiceItemTaxTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The row is stored by reference, so handlers see the live row rather than a snapshot.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcEInvoiceItemTaxTypeRow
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

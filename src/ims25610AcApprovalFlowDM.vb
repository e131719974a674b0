' Defines a typed ADO.NET DataSet with two tables, AcApprovalFlow and AcApprovalFlowTier, and for
' each one a typed DataTable, a typed DataRow and a row-change event-argument class. The
' parameterless constructor runs InitClass, which builds both tables with their columns, primary
' keys, captions, length limits and defaults. The two InitVars overloads re-point the cached table
' and column fields at the live objects after cloning, deserialization or a table removal. Rows
' come only from each table's NewRowFromBuilder override, so every row is typed and reads or
' writes its values through its table's cached column fields. InitClass adds no DataRelation
' between the two tables, and the static schema-provider methods add the DataSet's XML schema to
' an XmlSchemaSet unless a byte-equal copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25610AcApprovalFlowDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25610AcApprovalFlowDM
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the AcApprovalFlow table in MyBase.Tables. InitClass sets it,
    ''' InitVars refreshes it, and it becomes Nothing after InitVars runs while no table of that
    ''' name is present.
    ''' </summary>
    Private tableAcApprovalFlow As AcApprovalFlowDataTable

    ''' <summary>
    ''' Cached typed reference to the AcApprovalFlowTier table, kept in step with MyBase.Tables by
    ''' InitVars in the same way as tableAcApprovalFlow.
    ''' </summary>
    Private tableAcApprovalFlowTier As AcApprovalFlowTierDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it to the new DataSet.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty DataSet holding both typed tables. InitClass runs between BeginInit and
    ''' EndInit so the schema is applied as one initialization, and only then is SchemaChanged
    ''' attached to the table and relation collections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        ' One delegate instance serves both collections, so removing a table or removing a
        ' relation each triggers the same rebinding in SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It restores a DataSet from either binary or XML serialized form
    ''' and then attaches SchemaChanged, as the parameterless constructor does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False is passed for the base constructor's schema-construction flag; the schema and data
        ' are restored below according to the format that was detected.
        MyBase.New(info, context, False)
        ' In binary form the tables are already in the collection, so InitVars(False) only binds
        ' the two table fields without rebinding their column fields, and the method returns
        ' before the XML path runs.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is read before the branch because both branches use it; GetValue throws
        ' a SerializationException if the info has no "XmlSchema" entry.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema the schema is first read into a throwaway plain DataSet so that typed
        ' table shells can be built from it; otherwise the schema is read straight into this
        ' instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each typed shell is added only when the schema holds a table of that name, so a
            ' schema lacking AcApprovalFlowTier leaves that table out and InitVars later sets its
            ' field to Nothing.
            If (Not (ds.Tables("AcApprovalFlow")) Is Nothing) Then
                MyBase.Tables.Add(New AcApprovalFlowDataTable(ds.Tables("AcApprovalFlow")))
            End If
            If (Not (ds.Tables("AcApprovalFlowTier")) Is Nothing) Then
                MyBase.Tables.Add(New AcApprovalFlowTierDataTable(ds.Tables("AcApprovalFlowTier")))
            End If
            ' DataSet-level settings are copied from the parsed schema before Merge, so the merge
            ' works under the same name, namespace, locale, case rule and constraint setting as
            ' the source.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The shells added above have no columns; Merge with MissingSchemaAction.Add copies
            ' the columns and constraints from ds into them, and preserveChanges False lets the
            ' incoming values win.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' The full InitVars runs now because the columns exist only after the merge; binding
            ' them before this point would leave every column field Nothing.
            Me.InitVars()
        Else
            ' Without the embedded schema, the schema text is read directly into this DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data into the schema that both branches have set up, so it has
        ' to come after the schema steps.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, after all loading is done, and only reacts to Remove
        ' actions.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the AcApprovalFlow table; it returns the cached field, so it is only as
    ''' current as the last InitVars call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcApprovalFlow() As AcApprovalFlowDataTable
        Get
            Return Me.tableAcApprovalFlow
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcApprovalFlowTier() As AcApprovalFlowTierDataTable
        Get
            Return Me.tableAcApprovalFlowTier
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base property with a plain field. Clone and InitClass write it, and the XML
    ''' read paths decide their branch from the incoming data instead of reading this value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base Tables collection only to hide it from designer serialization; it returns
    ''' the same base collection.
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
    ''' Shadows Relations for the same designer-serialization reason; InitClass adds no relations,
    ''' so it is empty unless outside code adds one.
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
    ''' Override the base DataSet can call to rebuild the typed schema. It repeats the
    ''' BeginInit/InitClass/EndInit sequence of the parameterless constructor but does not attach
    ''' SchemaChanged again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Copies the schema into a new instance of this type through the base Clone, then rebinds the
    ''' copy's cached fields and carries over the schema serialization mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25610AcApprovalFlowDM = CType(MyBase.Clone, ims25610AcApprovalFlowDM)
        ' Without this call the clone's typed table and column fields would not be bound to the
        ' tables in its own collection.
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designer serialization from writing the Tables collection, since
    ''' InitClass recreates the tables whenever an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps Relations out of designer serialization, matching
    ''' ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' XML deserialization entry. It rebuilds the typed schema from the reader when the XML carries
    ''' one, otherwise it reads data into the tables this instance already has.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is worked out from the incoming XML itself, not from the
        ' SchemaSerializationMode property.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and relations so the incoming schema fully replaces
            ' the one built at construction; the cached fields stay stale until InitVars runs at
            ' the end of this branch.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Schema and data are read in a single pass into a plain DataSet, then moved into
            ' typed shells through the same shell-and-merge steps as the deserialization
            ' constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcApprovalFlow")) Is Nothing) Then
                MyBase.Tables.Add(New AcApprovalFlowDataTable(ds.Tables("AcApprovalFlow")))
            End If
            If (Not (ds.Tables("AcApprovalFlowTier")) Is Nothing) Then
                MyBase.Tables.Add(New AcApprovalFlowTierDataTable(ds.Tables("AcApprovalFlowTier")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge supplies both the columns and the rows to the empty typed shells;
            ' MissingSchemaAction.Add is what gives the shells their columns.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' This branch relies on the tables created at construction still being present, so the
            ' XML data lands in the existing typed columns; InitVars then refreshes the cached
            ' fields.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces the DataSet's XML schema as an XmlSchema object by writing it to memory and parsing
    ''' it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end; rewinding to 0 is required or
        ' XmlSchema.Read would start at the end and find nothing.
        stream.Position = 0
        ' With no validation handler, XmlSchema.Read throws on schema errors instead of reporting
        ' them.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Convenience overload that rebinds both the table fields and every column field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Re-points the cached table fields at the tables currently in MyBase.Tables and, when
    ''' initTable is True, has each table re-point its column fields too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table makes the name lookup return Nothing, and the field becomes Nothing as
        ' well; a table with that name that is not the typed class makes the CType throw
        ' InvalidCastException.
        Me.tableAcApprovalFlow = CType(MyBase.Tables("AcApprovalFlow"), AcApprovalFlowDataTable)
        ' The Nothing check inside this block guards the case where the table is absent, so
        ' InitVars tolerates a partial schema.
        If (initTable = True) Then
            If (Not (Me.tableAcApprovalFlow) Is Nothing) Then
                Me.tableAcApprovalFlow.InitVars()
            End If
        End If
        Me.tableAcApprovalFlowTier = CType(MyBase.Tables("AcApprovalFlowTier"), AcApprovalFlowTierDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcApprovalFlowTier) Is Nothing) Then
                Me.tableAcApprovalFlowTier.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets DataSet-wide settings and creates both typed tables, each of which builds its own
    ''' columns and constraints in its constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims25610AcApprovalFlowDM"
        Me.Prefix = ""
        ' EnforceConstraints True means the primary-key unique constraints are checked as rows are
        ' added or keys are changed.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is stored in its field before it is added to the collection, so the fields
        ' are valid at once without an InitVars call.
        Me.tableAcApprovalFlow = New AcApprovalFlowDataTable()
        MyBase.Tables.Add(Me.tableAcApprovalFlow)
        Me.tableAcApprovalFlowTier = New AcApprovalFlowTierDataTable()
        MyBase.Tables.Add(Me.tableAcApprovalFlowTier)
    End Sub

    ''' <summary>
    ''' Returning False keeps the AcApprovalFlow property out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcApprovalFlow() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps the AcApprovalFlowTier property out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcApprovalFlowTier() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Collection-change handler attached to Tables and Relations by both constructors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, so a removed table's field drops to Nothing; adding a
        ' table raises no rebind here, and a later InitVars call is needed to pick it up.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named by XmlSchemaProviderAttribute. It returns a complex type made of one
    ''' wildcard element in the DataSet's namespace and registers the DataSet schema in xs unless an
    ''' equal schema is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built on every call only to obtain its namespace and schema, so each
        ' call runs the full InitClass.
        Dim ds As ims25610AcApprovalFlowDM = New ims25610AcApprovalFlowDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard takes the instance's namespace, so the returned type accepts any element
        ' from the DataSet schema's namespace.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema is serialized only when needed for comparison, and added to xs at the end if
        ' no match is found.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs has no schema under this target namespace, the comparison is skipped and the
        ' schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds the serialized form of this DataSet's schema; each candidate already in
                ' xs is written to s2 and compared to it byte by byte.
                dsSchema.Write(s1)
                ' Enumerates every schema in xs that shares the target namespace, since several
                ' may be registered under one namespace.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so that each candidate is written into a clean
                    ' buffer reused across iterations.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Unequal lengths rule out a candidate without reading any bytes; for example
                    ' a 480-byte candidate against a 500-byte s1 is skipped at once.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because writing left them positioned at their
                        ' ends.
                        s1.Position = 0
                        s2.Position = 0

                        ' Reads one byte from each stream per step and stops at the first unequal
                        ' pair or at the end of s1. For 500-byte streams that first differ at byte
                        ' index 120, the loop exits with s1.Position at 121.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' If s1 was consumed to its end, the candidate is treated as the same
                        ' schema and the type is returned without adding a second copy to xs; in
                        ' the example above, 121 is not 500, so the search moves on.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both memory streams on the early Return as well as on
                ' exceptions.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when no equal schema was found or the namespace was absent; xs.Add can itself
        ' throw if the schema conflicts with others already in the set.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Handler signature for the typed AcApprovalFlow row events, passing the typed row and the
    ''' action in an AcApprovalFlowRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcApprovalFlowRowChangeEventHandler(ByVal sender As Object, ByVal e As AcApprovalFlowRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the typed AcApprovalFlowTier row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcApprovalFlowTierRowChangeEventHandler(ByVal sender As Object, ByVal e As AcApprovalFlowTierRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcApprovalFlowDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalFlowRow)

        ''' <summary>
        ''' Typed table for AcApprovalFlow rows. Each column field below caches the DataColumn of
        ''' the same name; InitClass creates them and InitVars re-binds them by name after cloning
        ''' or deserialization.
        ''' </summary>
        Private columnAcApprovalFlowID As Global.System.Data.DataColumn

        Private columnAcApprovalFlowDesc As Global.System.Data.DataColumn

        Private columnAcLocationID As Global.System.Data.DataColumn

        Private columnAcStockDepartmentID As Global.System.Data.DataColumn

        Private columnAcApprovalTypeID As Global.System.Data.DataColumn

        Private columnIsActive As Global.System.Data.DataColumn

        Private columnAcCompanyID As Global.System.Data.DataColumn

        Private columnRemark As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        ''' <summary>
        ''' The five columns from AcStockDepartmentDesc onward are stored like any other column
        ''' here, and all but StockDepartmentFullDescription's length rule are required non-null in
        ''' InitClass.
        ''' </summary>
        Private columnAcStockDepartmentDesc As Global.System.Data.DataColumn

        Private columnStockDepartmentLevel As Global.System.Data.DataColumn

        Private columnStockDepartmentFullDescription As Global.System.Data.DataColumn

        Private columnAcLocationDesc As Global.System.Data.DataColumn

        Private columnAcApprovalTypeDesc As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a complete empty table: TableName is set first, then InitClass adds the columns
        ''' and primary key inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcApprovalFlow"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Builds an empty typed shell named after another table, used by the XML read paths before
        ''' Merge adds the columns; it creates no columns itself, and table.DataSet must not be
        ''' Nothing because its settings are compared below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity is set only when the source table overrode its DataSet's value;
            ' otherwise the shell keeps following whichever DataSet it is added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so "en-US" against "en-US" leaves
            ' Locale unset and the shell follows its DataSet.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Binary deserialization constructor: the base restores the table contents, then InitVars
        ''' binds the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Column accessors like this one return the cached field, so they return Nothing if
        ''' InitVars ran while the column was missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcApprovalFlowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalFlowID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcApprovalFlowDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalFlowDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockDepartmentID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcApprovalTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalTypeID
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
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockDepartmentDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockDepartmentLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDepartmentLevel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockDepartmentFullDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDepartmentFullDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcApprovalTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalTypeDesc
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted until their changes are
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
        ''' Index-based typed access; an out-of-range index throws from Rows, and the cast succeeds
        ''' because NewRowFromBuilder only makes AcApprovalFlowRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcApprovalFlowRow
            Get
                Return CType(Me.Rows(index), AcApprovalFlowRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the table's row events, raised from the OnRow overrides below
        ''' after the base events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowRowChanging As AcApprovalFlowRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowRowChanged As AcApprovalFlowRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowRowDeleting As AcApprovalFlowRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowRowDeleted As AcApprovalFlowRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewAcApprovalFlowRow; a row that already belongs to a table is
        ''' rejected by Rows.Add, and the primary key and non-null rules are checked at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcApprovalFlowRow(ByVal row As AcApprovalFlowRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Every parameter is a plain typed value, so
        ''' the nullable columns such as Remark and the four Create/Edit columns cannot be given
        ''' DBNull through this overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcApprovalFlowRow(ByVal AcApprovalFlowID As String, ByVal AcApprovalFlowDesc As String, ByVal AcLocationID As String, ByVal AcStockDepartmentID As String, ByVal AcApprovalTypeID As String, ByVal IsActive As String, ByVal AcCompanyID As String, ByVal Remark As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcStockDepartmentDesc As String, ByVal StockDepartmentLevel As Integer, ByVal StockDepartmentFullDescription As String, ByVal AcLocationDesc As String, ByVal AcApprovalTypeDesc As String) As AcApprovalFlowRow
            Dim rowAcApprovalFlowRow As AcApprovalFlowRow = CType(Me.NewRow, AcApprovalFlowRow)
            ' The array order must match the column order built in InitClass: 18 values, with
            ' Stamp in 13th place and AcApprovalTypeDesc last. Reordering the columns without
            ' reordering this array would put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {AcApprovalFlowID, AcApprovalFlowDesc, AcLocationID, AcStockDepartmentID, AcApprovalTypeID, IsActive, AcCompanyID, Remark, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcStockDepartmentDesc, StockDepartmentLevel, StockDepartmentFullDescription, AcLocationDesc, AcApprovalTypeDesc}
            ' Assigning ItemArray converts each value to its column's type and applies MaxLength,
            ' so an IsActive of "Yes" is rejected because the column allows 1 character, while "Y"
            ' passes.
            rowAcApprovalFlowRow.ItemArray = columnValuesArray
            ' The row joins the table only here; a duplicate AcApprovalFlowID breaks
            ' PK_AcApprovalFlow and the add throws, leaving the table unchanged.
            Me.Rows.Add(rowAcApprovalFlowRow)
            Return rowAcApprovalFlowRow
        End Function

        ''' <summary>
        ''' Looks up a row by the single primary-key column set by PK_AcApprovalFlow and returns
        ''' Nothing when no row has that key; the string comparison follows the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcApprovalFlowID(ByVal AcApprovalFlowID As String) As AcApprovalFlowRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalFlowID}), AcApprovalFlowRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into an instance from CreateInstance; InitVars then
        ''' binds the copy's column fields, because the copy's columns are separate objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalFlowDataTable = CType(MyBase.Clone, AcApprovalFlowDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base cloning and copying code create this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalFlowDataTable()
        End Function

        ''' <summary>
        ''' Re-points each column field at the column of the same name currently in the table; a
        ''' column missing from the table leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcApprovalFlowID = MyBase.Columns("AcApprovalFlowID")
            Me.columnAcApprovalFlowDesc = MyBase.Columns("AcApprovalFlowDesc")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
            Me.columnAcApprovalTypeID = MyBase.Columns("AcApprovalTypeID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcStockDepartmentDesc = MyBase.Columns("AcStockDepartmentDesc")
            Me.columnStockDepartmentLevel = MyBase.Columns("StockDepartmentLevel")
            Me.columnStockDepartmentFullDescription = MyBase.Columns("StockDepartmentFullDescription")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcApprovalTypeDesc = MyBase.Columns("AcApprovalTypeDesc")
        End Sub

        ''' <summary>
        ''' Creates all 18 columns in the order that AddAcApprovalFlowRow's value array depends on,
        ''' then applies the key, null, caption and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Every column is mapped as an XML element, so each value is written as a child
            ' element of its row.
            Me.columnAcApprovalFlowID = New Global.System.Data.DataColumn("AcApprovalFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowID)
            Me.columnAcApprovalFlowDesc = New Global.System.Data.DataColumn("AcApprovalFlowDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowDesc)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcStockDepartmentID = New Global.System.Data.DataColumn("AcStockDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.columnAcApprovalTypeID = New Global.System.Data.DataColumn("AcApprovalTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalTypeID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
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
            Me.columnAcStockDepartmentDesc = New Global.System.Data.DataColumn("AcStockDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentDesc)
            Me.columnStockDepartmentLevel = New Global.System.Data.DataColumn("StockDepartmentLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDepartmentLevel)
            Me.columnStockDepartmentFullDescription = New Global.System.Data.DataColumn("StockDepartmentFullDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDepartmentFullDescription)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcApprovalTypeDesc = New Global.System.Data.DataColumn("AcApprovalTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalTypeDesc)
            ' The True flag makes this unique constraint the table's primary key, which is what
            ' Rows.Find in FindByAcApprovalFlowID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcApprovalFlow", New Global.System.Data.DataColumn() {Me.columnAcApprovalFlowID}, True))
            ' The key column is non-null and unique, so a new row must get an ID before it is
            ' added.
            Me.columnAcApprovalFlowID.AllowDBNull = False
            Me.columnAcApprovalFlowID.Unique = True
            Me.columnAcApprovalFlowID.Caption = "Approval ID"
            ' MaxLength is enforced on assignment, so an ID longer than 40 characters is rejected
            ' when it is stored in the row.
            Me.columnAcApprovalFlowID.MaxLength = 40
            Me.columnAcApprovalFlowDesc.AllowDBNull = False
            Me.columnAcApprovalFlowDesc.Caption = "Description"
            Me.columnAcApprovalFlowDesc.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = False
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcStockDepartmentID.AllowDBNull = False
            Me.columnAcStockDepartmentID.Caption = "Stock Department ID"
            Me.columnAcStockDepartmentID.MaxLength = 100
            Me.columnAcApprovalTypeID.AllowDBNull = False
            Me.columnAcApprovalTypeID.Caption = "Approval Type ID"
            Me.columnAcApprovalTypeID.MaxLength = 100
            ' IsActive is a required one-character string; this table gives it no default value.
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnAcCompanyID.AllowDBNull = False
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            ' Remark has a length limit but allows DBNull, which is why the row class wraps its
            ' getter in a Try and provides IsRemarkNull and SetRemarkNull.
            Me.columnRemark.MaxLength = 100
            ' The Create and Edit columns do not set AllowDBNull False, so they stay nullable;
            ' their two Date columns get no MaxLength because that limit applies only to strings.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is a required Integer with no default, so a row from NewAcApprovalFlowRow
            ' throws NoNullAllowedException on Add until Stamp is set.
            Me.columnStamp.AllowDBNull = False
            Me.columnAcStockDepartmentDesc.AllowDBNull = False
            Me.columnAcStockDepartmentDesc.Caption = "Stock Department Description"
            Me.columnAcStockDepartmentDesc.MaxLength = 100
            ' StockDepartmentLevel is a required Integer with no default;
            ' StockDepartmentFullDescription below is required but has no MaxLength, so its length
            ' is unlimited.
            Me.columnStockDepartmentLevel.AllowDBNull = False
            Me.columnStockDepartmentLevel.Caption = "Stock Department Level"
            Me.columnStockDepartmentFullDescription.AllowDBNull = False
            Me.columnStockDepartmentFullDescription.Caption = "Stock Department Full Description"
            Me.columnAcLocationDesc.AllowDBNull = False
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcApprovalTypeDesc.AllowDBNull = False
            Me.columnAcApprovalTypeDesc.Caption = "Approval Type Description"
            Me.columnAcApprovalTypeDesc.MaxLength = 100
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with this table's schema; it joins the table only through
        ''' AddAcApprovalFlowRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcApprovalFlowRow() As AcApprovalFlowRow
            Return CType(Me.NewRow, AcApprovalFlowRow)
        End Function

        ''' <summary>
        ''' Row factory called by the base table, which makes every row in this table an
        ''' AcApprovalFlowRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcApprovalFlowRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcApprovalFlowRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, so the untyped RowChanged event fires before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The check on the event's backing field skips building event arguments when no
            ' handler is attached; e.Row is cast to the typed row before the event is raised.
            If (Not (Me.AcApprovalFlowRowChangedEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowRowChanged(Me, New AcApprovalFlowRowChangeEvent(CType(e.Row, AcApprovalFlowRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is committed, after the base RowChanging handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcApprovalFlowRowChangingEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowRowChanging(Me, New AcApprovalFlowRowChangeEvent(CType(e.Row, AcApprovalFlowRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted; handlers reading current values through the typed
        ''' properties will fail because a deleted row's current version cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcApprovalFlowRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowRowDeleted(Me, New AcApprovalFlowRowChangeEvent(CType(e.Row, AcApprovalFlowRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcApprovalFlowRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowRowDeleting(Me, New AcApprovalFlowRowChangeEvent(CType(e.Row, AcApprovalFlowRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once, unlike Delete, which marks it Deleted until its
        ''' changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcApprovalFlowRow(ByVal row As AcApprovalFlowRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table type. It returns a complex type with two wildcard elements
        ''' and two fixed attributes, and registers the owning DataSet's schema in xs in the same
        ''' way as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25610AcApprovalFlowDM = New ims25610AcApprovalFlowDM()
            ' The first wildcard takes XML Schema elements zero or more times; Decimal.MaxValue
            ' for MaxOccurs stands for an unbounded count.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content when a matching schema is known and skips
            ' it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes elements in the diffgram namespace, required once since
            ' MinOccurs is 1 and MaxOccurs is left at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed "namespace" attribute carrying the DataSet's namespace, read from the fresh
            ' instance created above.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' Fixed "tableTypeName" attribute naming this typed table class.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcApprovalFlowDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The remaining steps match GetTypedDataSetSchema: serialize the DataSet schema,
            ' compare it byte by byte with each schema in xs under the same namespace, and add it
            ' only when no candidate matches.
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length test filters candidates before any bytes are read, and the
                        ' streams are rewound because writing left them at their ends.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' s1 read to its end means the candidate is taken as equal, and the
                            ' type returns without adding a duplicate schema.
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
            ' Reached when there is no equal candidate or no schema under the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class AcApprovalFlowTierDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalFlowTierRow)

        ''' <summary>
        ''' Typed table for AcApprovalFlowTier rows. Its 17 column fields follow the same
        ''' create-in-InitClass, rebind-in-InitVars pattern as AcApprovalFlowDataTable.
        ''' </summary>
        Private columnAcApprovalFlowTierID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds an AcApprovalFlowID per tier row with the same 40-character limit as the key
        ''' column of AcApprovalFlow, though no relation or constraint here ties the two tables
        ''' together.
        ''' </summary>
        Private columnAcApprovalFlowID As Global.System.Data.DataColumn

        Private columnItemNo As Global.System.Data.DataColumn

        Private columnItemDisplaySeq As Global.System.Data.DataColumn

        Private columnAcCompanyID As Global.System.Data.DataColumn

        Private columnApprovalTier As Global.System.Data.DataColumn

        Private columnAmountFrom As Global.System.Data.DataColumn

        Private columnAmountTo As Global.System.Data.DataColumn

        Private columnDefaultApprovalRule As Global.System.Data.DataColumn

        Private columnIsEnableAutoApproval As Global.System.Data.DataColumn

        Private columnAutoApprovalAction As Global.System.Data.DataColumn

        Private columnAutoApprovalCutOffGracePeriodInHour As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a complete empty tier table with its columns, primary key and column defaults.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcApprovalFlowTier"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Empty shell for the XML read paths; it copies only the table-level settings that differ
        ''' from the source's DataSet, and Merge supplies the columns afterwards.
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
        ''' Binary deserialization constructor; InitVars binds the column fields after the base
        ''' restores the contents.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcApprovalFlowTierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalFlowTierID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcApprovalFlowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalFlowID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ApprovalTierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalTier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AmountFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountFrom
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AmountToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountTo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DefaultApprovalRuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultApprovalRule
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsEnableAutoApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAutoApproval
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AutoApprovalActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoApprovalAction
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AutoApprovalCutOffGracePeriodInHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoApprovalCutOffGracePeriodInHour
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

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted
        ''' yet.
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
        ''' Index-based typed access; the cast holds because NewRowFromBuilder only creates
        ''' AcApprovalFlowTierRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcApprovalFlowTierRow
            Get
                Return CType(Me.Rows(index), AcApprovalFlowTierRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed tier row events, raised from the OnRow overrides after the base events fire.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowTierRowChanging As AcApprovalFlowTierRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowTierRowChanged As AcApprovalFlowTierRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowTierRowDeleting As AcApprovalFlowTierRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcApprovalFlowTierRowDeleted As AcApprovalFlowTierRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewAcApprovalFlowTierRow; the key and non-null rules are checked
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcApprovalFlowTierRow(ByVal row As AcApprovalFlowTierRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a tier row; explicit arguments replace every column default, so
        ''' calling this with 0 for AutoApprovalCutOffGracePeriodInHour stores 0, not the default
        ''' 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcApprovalFlowTierRow(ByVal AcApprovalFlowTierID As String, ByVal AcApprovalFlowID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal ApprovalTier As Integer, ByVal AmountFrom As Decimal, ByVal AmountTo As Decimal, ByVal DefaultApprovalRule As String, ByVal IsEnableAutoApproval As String, ByVal AutoApprovalAction As String, ByVal AutoApprovalCutOffGracePeriodInHour As Integer, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcApprovalFlowTierRow
            Dim rowAcApprovalFlowTierRow As AcApprovalFlowTierRow = CType(Me.NewRow, AcApprovalFlowTierRow)
            ' 17 values in InitClass column order; ItemDisplaySeq, AmountFrom and AmountTo are
            ' Decimal while ItemNo, ApprovalTier and the grace period are Integer.
            Dim columnValuesArray() As Object = New Object() {AcApprovalFlowTierID, AcApprovalFlowID, ItemNo, ItemDisplaySeq, AcCompanyID, ApprovalTier, AmountFrom, AmountTo, DefaultApprovalRule, IsEnableAutoApproval, AutoApprovalAction, AutoApprovalCutOffGracePeriodInHour, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcApprovalFlowTierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcApprovalFlowTierRow)
            Return rowAcApprovalFlowTierRow
        End Function

        ''' <summary>
        ''' Primary-key lookup on AcApprovalFlowTierID; it returns Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcApprovalFlowTierID(ByVal AcApprovalFlowTierID As String) As AcApprovalFlowTierRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalFlowTierID}), AcApprovalFlowTierRow)
        End Function

        ''' <summary>
        ''' Clones the schema through CreateInstance, then rebinds the copy's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalFlowTierDataTable = CType(MyBase.Clone, AcApprovalFlowTierDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base cloning code create this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalFlowTierDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all 17 column fields by name; a column missing from the table leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcApprovalFlowTierID = MyBase.Columns("AcApprovalFlowTierID")
            Me.columnAcApprovalFlowID = MyBase.Columns("AcApprovalFlowID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnApprovalTier = MyBase.Columns("ApprovalTier")
            Me.columnAmountFrom = MyBase.Columns("AmountFrom")
            Me.columnAmountTo = MyBase.Columns("AmountTo")
            Me.columnDefaultApprovalRule = MyBase.Columns("DefaultApprovalRule")
            Me.columnIsEnableAutoApproval = MyBase.Columns("IsEnableAutoApproval")
            Me.columnAutoApprovalAction = MyBase.Columns("AutoApprovalAction")
            Me.columnAutoApprovalCutOffGracePeriodInHour = MyBase.Columns("AutoApprovalCutOffGracePeriodInHour")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub

        ''' <summary>
        ''' Creates the tier columns in the order the value array of AddAcApprovalFlowTierRow
        ''' depends on, then sets the key, null rules, captions, lengths and defaults.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnAcApprovalFlowTierID = New Global.System.Data.DataColumn("AcApprovalFlowTierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowTierID)
            Me.columnAcApprovalFlowID = New Global.System.Data.DataColumn("AcApprovalFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnApprovalTier = New Global.System.Data.DataColumn("ApprovalTier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalTier)
            Me.columnAmountFrom = New Global.System.Data.DataColumn("AmountFrom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountFrom)
            Me.columnAmountTo = New Global.System.Data.DataColumn("AmountTo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountTo)
            Me.columnDefaultApprovalRule = New Global.System.Data.DataColumn("DefaultApprovalRule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultApprovalRule)
            Me.columnIsEnableAutoApproval = New Global.System.Data.DataColumn("IsEnableAutoApproval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoApproval)
            Me.columnAutoApprovalAction = New Global.System.Data.DataColumn("AutoApprovalAction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalAction)
            Me.columnAutoApprovalCutOffGracePeriodInHour = New Global.System.Data.DataColumn("AutoApprovalCutOffGracePeriodInHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalCutOffGracePeriodInHour)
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
            ' Makes AcApprovalFlowTierID the primary key used by FindByAcApprovalFlowTierID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcApprovalFlowTier", New Global.System.Data.DataColumn() {Me.columnAcApprovalFlowTierID}, True))
            Me.columnAcApprovalFlowTierID.AllowDBNull = False
            Me.columnAcApprovalFlowTierID.Unique = True
            Me.columnAcApprovalFlowTierID.Caption = "Record ID"
            Me.columnAcApprovalFlowTierID.MaxLength = 40
            ' Every tier row must carry a flow ID of at most 40 characters.
            Me.columnAcApprovalFlowID.AllowDBNull = False
            Me.columnAcApprovalFlowID.Caption = "Approval Flow ID"
            Me.columnAcApprovalFlowID.MaxLength = 40
            ' ItemNo and ItemDisplaySeq are required and have no defaults, so callers must set
            ' both before Add.
            Me.columnItemNo.AllowDBNull = False
            Me.columnItemNo.Caption = "Item No"
            Me.columnItemDisplaySeq.AllowDBNull = False
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnAcCompanyID.AllowDBNull = False
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            ' ApprovalTier gets no caption here and defaults to 1, so a row from NewRow starts in
            ' tier 1 unless it is changed.
            Me.columnApprovalTier.AllowDBNull = False
            Me.columnApprovalTier.DefaultValue = CType(1, Integer)
            Me.columnAmountFrom.AllowDBNull = False
            Me.columnAmountFrom.Caption = "Amount From"
            ' AmountFrom defaults to 0 and AmountTo to 999999999, so a new row starts with the
            ' range 0 to 999999999 until both are set.
            Me.columnAmountFrom.DefaultValue = CType(0, Decimal)
            Me.columnAmountTo.AllowDBNull = False
            Me.columnAmountTo.Caption = "Amount To"
            Me.columnAmountTo.DefaultValue = CType(999999999, Decimal)
            Me.columnDefaultApprovalRule.AllowDBNull = False
            Me.columnDefaultApprovalRule.Caption = "Default Approval Rule"
            ' DefaultApprovalRule defaults to "Any One Approver" and is capped at 50 characters.
            Me.columnDefaultApprovalRule.DefaultValue = "Any One Approver"
            Me.columnDefaultApprovalRule.MaxLength = 50
            Me.columnIsEnableAutoApproval.AllowDBNull = False
            Me.columnIsEnableAutoApproval.Caption = "Enable Auto Approval"
            ' IsEnableAutoApproval defaults to "N" and holds one character, so "Y" or "N" fit
            ' while longer text is rejected.
            Me.columnIsEnableAutoApproval.DefaultValue = "N"
            Me.columnIsEnableAutoApproval.MaxLength = 1
            Me.columnAutoApprovalAction.AllowDBNull = False
            Me.columnAutoApprovalAction.Caption = "Auto Approval Action"
            ' AutoApprovalAction defaults to "Approved" and allows up to 20 characters.
            Me.columnAutoApprovalAction.DefaultValue = "Approved"
            Me.columnAutoApprovalAction.MaxLength = 20
            Me.columnAutoApprovalCutOffGracePeriodInHour.AllowDBNull = False
            Me.columnAutoApprovalCutOffGracePeriodInHour.Caption = "Auto Approval Cut-Off Grace Period In Hour"
            ' The grace period defaults to 24. With all seven defaults in place, a row from
            ' NewAcApprovalFlowTierRow still needs the tier ID, flow ID, ItemNo, ItemDisplaySeq,
            ' AcCompanyID and Stamp before Rows.Add accepts it.
            Me.columnAutoApprovalCutOffGracePeriodInHour.DefaultValue = CType(24, Integer)
            ' The Create and Edit columns stay nullable, which is why only they get Is...Null and
            ' Set...Null helpers in the row class.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required and has no default, as in AcApprovalFlow.
            Me.columnStamp.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached tier row already holding the column defaults set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcApprovalFlowTierRow() As AcApprovalFlowTierRow
            Return CType(Me.NewRow, AcApprovalFlowTierRow)
        End Function

        ''' <summary>
        ''' Row factory that makes every row in this table an AcApprovalFlowTierRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcApprovalFlowTierRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcApprovalFlowTierRow)
        End Function

        ''' <summary>
        ''' Base RowChanged runs first; the typed event is raised only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcApprovalFlowTierRowChangedEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowTierRowChanged(Me, New AcApprovalFlowTierRowChangeEvent(CType(e.Row, AcApprovalFlowTierRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Typed RowChanging is raised after the base handling and before the change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcApprovalFlowTierRowChangingEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowTierRowChanging(Me, New AcApprovalFlowTierRowChangeEvent(CType(e.Row, AcApprovalFlowTierRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted, when its current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcApprovalFlowTierRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowTierRowDeleted(Me, New AcApprovalFlowTierRowChangeEvent(CType(e.Row, AcApprovalFlowTierRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcApprovalFlowTierRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcApprovalFlowTierRowDeleting(Me, New AcApprovalFlowTierRowChangeEvent(CType(e.Row, AcApprovalFlowTierRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Detaches the row at once instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcApprovalFlowTierRow(ByVal row As AcApprovalFlowTierRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Table-level schema provider for the tier table, built the same way as
        ''' AcApprovalFlowDataTable.GetTypedTableSchema except that tableTypeName is fixed to this
        ''' class name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25610AcApprovalFlowDM = New ims25610AcApprovalFlowDM()
            ' Zero or more XML Schema elements, with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Exactly one diffgram-namespace element, since MinOccurs is 1 and MaxOccurs keeps its
            ' default of 1.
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
            attribute2.FixedValue = "AcApprovalFlowTierDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The owning DataSet's schema is serialized and compared byte by byte with the schemas
            ' under the same target namespace in xs.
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are required before any byte is compared; the streams are
                        ' then rewound to their start.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' A full read of s1 counts as a match, so the type is returned without
                            ' adding a duplicate.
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
            ' No equal schema was found, so the DataSet schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcApprovalFlowRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table captured when the row is built; every property accessor reads its
        ''' DataColumn through this field.
        ''' </summary>
        Private tableAcApprovalFlow As AcApprovalFlowDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder, so Me.Table is always an AcApprovalFlowDataTable and
        ''' the cast cannot fail here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcApprovalFlow = CType(Me.Table, AcApprovalFlowDataTable)
        End Sub

        ''' <summary>
        ''' AcApprovalFlowID and the other non-nullable columns have no Try in their getters;
        ''' reading one while it still holds DBNull, such as on a fresh row before assignment,
        ''' throws a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcApprovalFlowID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcApprovalFlowIDColumn), String)
            End Get
            Set(ByVal value As String)
                ' Writes through the DataRow indexer, so the column's type, MaxLength and, once
                ' the row is in the table, the primary-key rule all apply.
                Me(Me.tableAcApprovalFlow.AcApprovalFlowIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcApprovalFlowDesc() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcApprovalFlowDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcApprovalFlowDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcLocationIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcLocationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcStockDepartmentIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcStockDepartmentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcApprovalTypeID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcApprovalTypeIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcApprovalTypeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.IsActiveColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.IsActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcCompanyIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcCompanyIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Remark allows DBNull, so its getter turns the failed cast into a StrongTypingException
        ''' naming the column; callers should test IsRemarkNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Remark() As String
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlow.RemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcApprovalFlow' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.RemarkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CreateBy, CreateDate, EditBy and EditDate follow the Remark pattern: nullable columns
        ''' whose getters throw StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlow.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcApprovalFlow' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.CreateByColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Date property cannot hold Nothing as DBNull, so clearing the value needs
        ''' SetCreateDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlow.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcApprovalFlow' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcApprovalFlow.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlow.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcApprovalFlow' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlow.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcApprovalFlow' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcApprovalFlow.EditDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stamp is non-nullable, so the getter has no Try; a row whose Stamp was never set cannot
        ''' have been added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcApprovalFlow.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcApprovalFlow.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcStockDepartmentDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcStockDepartmentDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockDepartmentLevel() As Integer
            Get
                Return CType(Me(Me.tableAcApprovalFlow.StockDepartmentLevelColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcApprovalFlow.StockDepartmentLevelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockDepartmentFullDescription() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.StockDepartmentFullDescriptionColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.StockDepartmentFullDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcLocationDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcLocationDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcApprovalTypeDesc() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlow.AcApprovalTypeDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlow.AcApprovalTypeDescColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Is...Null and Set...Null pairs exist only for the five nullable columns, matching which
        ''' getters are wrapped in Try.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlow.RemarkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRemarkNull()
            ' Convert.DBNull is DBNull.Value; after this call the Remark getter throws until a
            ' string is assigned again.
            Me(Me.tableAcApprovalFlow.RemarkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlow.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            Me(Me.tableAcApprovalFlow.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlow.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcApprovalFlow.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlow.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            Me(Me.tableAcApprovalFlow.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlow.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            Me(Me.tableAcApprovalFlow.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcApprovalFlowTierRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning tier table captured at construction; all accessors go through its column fields.
        ''' </summary>
        Private tableAcApprovalFlowTier As AcApprovalFlowTierDataTable

        ''' <summary>
        ''' Called only from the tier table's NewRowFromBuilder, so the cast to
        ''' AcApprovalFlowTierDataTable always holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcApprovalFlowTier = CType(Me.Table, AcApprovalFlowTierDataTable)
        End Sub

        ''' <summary>
        ''' Non-nullable getters without Try, as in AcApprovalFlowRow; a DBNull value here throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcApprovalFlowTierID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AcApprovalFlowTierIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.AcApprovalFlowTierIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcApprovalFlowID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AcApprovalFlowIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.AcApprovalFlowIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.ItemNoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcApprovalFlowTier.ItemNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ItemDisplaySeq is Decimal while ItemNo is Integer, so fractional display sequence values
        ''' can be stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.ItemDisplaySeqColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcApprovalFlowTier.ItemDisplaySeqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AcCompanyIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.AcCompanyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ApprovalTier() As Integer
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.ApprovalTierColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcApprovalFlowTier.ApprovalTierColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AmountFrom and AmountTo are stored as given; nothing in these accessors compares one
        ''' with the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AmountFrom() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AmountFromColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcApprovalFlowTier.AmountFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AmountTo() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AmountToColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcApprovalFlowTier.AmountToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DefaultApprovalRule() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.DefaultApprovalRuleColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.DefaultApprovalRuleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A one-character string column; a value longer than one character is rejected on
        ''' assignment by the MaxLength of 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableAutoApproval() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.IsEnableAutoApprovalColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.IsEnableAutoApprovalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AutoApprovalAction() As String
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AutoApprovalActionColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.AutoApprovalActionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer column that never holds DBNull, so no null helper exists; new rows start at
        ''' 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AutoApprovalCutOffGracePeriodInHour() As Integer
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.AutoApprovalCutOffGracePeriodInHourColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcApprovalFlowTier.AutoApprovalCutOffGracePeriodInHourColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The four Create and Edit properties are the tier table's only nullable columns, and
        ''' their getters throw StrongTypingException when the value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlowTier.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcApprovalFlowTier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlowTier.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcApprovalFlowTier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcApprovalFlowTier.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlowTier.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcApprovalFlowTier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcApprovalFlowTier.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcApprovalFlowTier.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcApprovalFlowTier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcApprovalFlowTier.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcApprovalFlowTier.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcApprovalFlowTier.StampColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Check before reading CreateBy, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlowTier.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            Me(Me.tableAcApprovalFlowTier.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlowTier.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcApprovalFlowTier.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlowTier.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            Me(Me.tableAcApprovalFlowTier.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalFlowTier.EditDateColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in EditDate; the typed Date property cannot express this itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            Me(Me.tableAcApprovalFlowTier.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcApprovalFlowRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Typed row affected by the change, taken from the DataRowChangeEventArgs at the time the
        ''' event is raised.
        ''' </summary>
        Private eventRow As AcApprovalFlowRow

        ''' <summary>
        ''' The DataRowAction of the change, such as Add, Change or Delete, copied from the base
        ''' event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the AcApprovalFlowDataTable OnRow overrides, and only when a handler for the
        ''' typed event is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcApprovalFlowRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Read-only so handlers cannot swap the row the event describes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcApprovalFlowRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcApprovalFlowTierRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Typed tier row affected by the change.
        ''' </summary>
        Private eventRow As AcApprovalFlowTierRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the tier table's OnRow overrides, which pass the base event's row and action
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcApprovalFlowTierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcApprovalFlowTierRow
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

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20990AcMemberPointAdjustmentMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims20990AcMemberPointAdjustmentMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the table stored in the base Tables collection under the name
    ''' AcMemberPointAdjustmentD. InitClass creates it and InitVars re-reads it by name. It becomes
    ''' Nothing when no table of that name is left in the collection, so code using the
    ''' AcMemberPointAdjustmentD property must allow for Nothing after a table is removed.
    ''' </summary>
    Private tableAcMemberPointAdjustmentD As AcMemberPointAdjustmentDDataTable
    
    ''' <summary>
    ''' Same role for the AcMemberPointAdjustmentM table. The two tables sit side by side with no
    ''' DataRelation or foreign key between them, so nothing in this dataset ties a D row's
    ''' AcMemberPointAdjustmentMID to an existing M row.
    ''' </summary>
    Private tableAcMemberPointAdjustmentM As AcMemberPointAdjustmentMDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode. It starts as IncludeSchema and
    ''' InitClass sets it to IncludeSchema again. Clone copies it across by hand, because the
    ''' override reads only this per-instance field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset holding both typed tables, with their columns and key constraints,
    ''' then starts watching the table and relation collections. InitClass runs between BeginInit
    ''' and EndInit. The handlers are attached only afterwards, so the two Add calls inside
    ''' InitClass never reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit keeps the dataset in its initializing state while InitClass adds the tables,
        ' and EndInit completes initialization once both are in place.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections and reacts only to removals. It re-runs InitVars so
        ' the typed table fields do not keep pointing at a table that has left the dataset.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from runtime serialization data. An XML payload carries the schema as a
    ''' string under the key XmlSchema and the rows separately. The schema must therefore exist
    ''' before GetSerializationData loads the rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument asks the base constructor not to construct the schema, leaving that
        ' to the two branches below.
        MyBase.New(info, context, false)
        ' For a binary payload the table references are only picked up by name, without calling
        ' each table's InitVars. Each typed table's own serialization constructor already calls
        ' InitVars, so passing False avoids doing that twice.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as plain text. It is read in both modes, but only IncludeSchema mode
        ' parses it into a throwaway DataSet first.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is loaded into a plain DataSet, then each known table
        ' name is re-created as its typed class. The Friend table constructor copies only
        ' table-level settings, so these typed tables have no columns until the Merge below adds
        ' them.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table missing from the incoming schema is skipped, and InitVars later leaves the
            ' matching field as Nothing.
            If (Not (ds.Tables("AcMemberPointAdjustmentD")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointAdjustmentDDataTable(ds.Tables("AcMemberPointAdjustmentD")))
            End If
            If (Not (ds.Tables("AcMemberPointAdjustmentM")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointAdjustmentMDataTable(ds.Tables("AcMemberPointAdjustmentM")))
            End If
            ' The dataset-level name, prefix, namespace, locale, case rule and constraint switch
            ' are taken from the incoming schema before the Merge, so this instance ends up with
            ' the serialized settings rather than the ones InitClass would give it.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' PreserveChanges False with MissingSchemaAction.Add copies the columns and
            ' constraints of the plain tables into the still-empty typed tables of the same names.
            ' The schema-only DataSet holds no rows, so only structure arrives here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge: the typed tables now have their columns, and InitVars
            ' re-reads both table fields and binds every column field of each table.
            Me.InitVars
        Else
            ' Outside IncludeSchema mode the schema string is read straight into this dataset,
            ' without the detour through a plain DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded last, into whatever schema the branch above produced.
        Me.GetSerializationData(info, context)
        ' Handlers are attached only after loading, so the table additions above do not trigger
        ' InitVars; only later removals do.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the AcMemberPointAdjustmentD table. It returns the cached field, which is
    ''' Nothing whenever no table of that name is in Tables, for example after a removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcMemberPointAdjustmentD() As AcMemberPointAdjustmentDDataTable
        Get
            Return Me.tableAcMemberPointAdjustmentD
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the AcMemberPointAdjustmentM table. It becomes Nothing under the same
    ''' conditions as the AcMemberPointAdjustmentD property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcMemberPointAdjustmentM() As AcMemberPointAdjustmentMDataTable
        Get
            Return Me.tableAcMemberPointAdjustmentM
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in a private field. When reading, the serialization constructor
    ''' and ReadXmlSerializable use DetermineSchemaSerializationMode on the incoming data, not this
    ''' value.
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
    ''' Shadows the base collection only to hide it from designer serialization. The object returned
    ''' is the base Tables collection itself, so adds and removals made through it still fire
    ''' SchemaChanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' Rebuilds the two typed tables the same way the public constructor does, bracketed by
    ''' BeginInit and EndInit, but without attaching the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a schema-only copy. The base Clone yields an instance of this class with copied
    ''' tables. InitVars then re-reads both table fields and their column fields from the clone's
    ''' Tables collection, so they refer to the tables the clone actually holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims20990AcMemberPointAdjustmentMDM = CType(MyBase.Clone,ims20990AcMemberPointAdjustmentMDM)
        cln.InitVars
        ' Copied by hand because the override keeps the mode in a private field of each instance.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False keeps the designer from writing out the Tables collection. The two typed table
    ''' properties are excluded in the same way by their own ShouldSerialize methods further down.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reads the dataset back during XML serialization. With an inline schema, the content is read
    ''' into a plain DataSet and re-homed into typed tables, mirroring the IncludeSchema path of the
    ''' serialization constructor. Otherwise the XML is read directly into this instance and the
    ''' typed fields are re-bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the tables InitClass created, so the typed tables added next do not
            ' clash by name. Removing them also fires SchemaChanged, which leaves both table
            ' fields as Nothing until InitVars runs at the end.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Unlike the serialization constructor, here the plain DataSet receives rows as well
            ' as schema, so the Merge below brings the data across too.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcMemberPointAdjustmentD")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointAdjustmentDDataTable(ds.Tables("AcMemberPointAdjustmentD")))
            End If
            If (Not (ds.Tables("AcMemberPointAdjustmentM")) Is Nothing) Then
                MyBase.Tables.Add(New AcMemberPointAdjustmentMDataTable(ds.Tables("AcMemberPointAdjustmentM")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns to the column-less typed tables and copies the rows.
            ' With preserveChanges False, incoming values take precedence.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the existing typed tables and columns receive the data
            ' directly. InitVars follows so the fields match whatever tables ReadXml leaves in
            ' place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's XSD as an XmlSchema object by writing it to memory and reading it
    ''' back. Both static schema providers call it on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 and omit the encoding
        ' attribute.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the position is at the end, and XmlSchema.Read
        ' would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which also re-binds every column field of both tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes the two table fields by looking the tables up by name in the base collection. With
    ''' initTable True, each table present also re-reads its column fields; the binary serialization
    ''' path passes False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType throws InvalidCastException if a table named AcMemberPointAdjustmentD exists but
        ' is not of the typed class, for example a plain DataTable added under that name. When no
        ' table has the name, the lookup gives Nothing and the field becomes Nothing.
        Me.tableAcMemberPointAdjustmentD = CType(MyBase.Tables("AcMemberPointAdjustmentD"),AcMemberPointAdjustmentDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMemberPointAdjustmentD) Is Nothing) Then
                Me.tableAcMemberPointAdjustmentD.InitVars
            End If
        End If
        Me.tableAcMemberPointAdjustmentM = CType(MyBase.Tables("AcMemberPointAdjustmentM"),AcMemberPointAdjustmentMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcMemberPointAdjustmentM) Is Nothing) Then
                Me.tableAcMemberPointAdjustmentM.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the dataset from scratch: its name, an empty prefix, enforced constraints,
    ''' IncludeSchema mode, then one instance of each typed table. The tables' own constructors
    ''' create their columns and key constraints.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20990AcMemberPointAdjustmentMDM"
        Me.Prefix = ""
        ' With constraints enforced, the primary-key, unique and not-null rules set up by each
        ' table apply as rows are added or edited.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' AcMemberPointAdjustmentD is added first, so it sits at index 0 of Tables and
        ' AcMemberPointAdjustmentM at index 1. Code that indexes Tables by position depends on
        ' this order.
        Me.tableAcMemberPointAdjustmentD = New AcMemberPointAdjustmentDDataTable
        MyBase.Tables.Add(Me.tableAcMemberPointAdjustmentD)
        Me.tableAcMemberPointAdjustmentM = New AcMemberPointAdjustmentMDataTable
        MyBase.Tables.Add(Me.tableAcMemberPointAdjustmentM)
    End Sub
    
    ''' <summary>
    ''' Named after the AcMemberPointAdjustmentD property, so the designer's ShouldSerialize naming
    ''' convention finds it and always skips that property; the M counterpart below does the same.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcMemberPointAdjustmentD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcMemberPointAdjustmentM() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles CollectionChanged for both Tables and Relations. Only Remove triggers a refresh,
    ''' after which InitVars sets the field of a removed table to Nothing. Additions are ignored, so
    ''' a table added later under one of the two names is not bound until something else calls
    ''' InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Static provider named in the XmlSchemaProviderAttribute on the class. It describes the
    ''' dataset's element as a sequence holding one wildcard in the dataset's namespace. Before
    ''' registering the dataset's full schema in xs, it compares the serialized text with every
    ''' schema already registered for the same target namespace, to avoid adding a second copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain the namespace and the schema; its data is
        ' never used.
        Dim ds As ims20990AcMemberPointAdjustmentMDM = New ims20990AcMemberPointAdjustmentMDM
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        ' The wildcard is scoped to the namespace this fresh instance reports, which InitClass
        ' leaves unchanged.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A comparison is needed only when xs already holds a schema for the same target
        ' namespace; otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset's schema is serialized once into s1, and each candidate is then
                ' written into s2 for comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 and moves its position back to zero, so each
                    ' candidate is written from the start instead of being appended to the
                    ' previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Differing lengths rule a candidate out without reading any bytes. For
                    ' example, a 2,048-byte s1 against a 2,031-byte s2 moves straight on to the
                    ' next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the first unequal pair of bytes
                        ' or when s1 is exhausted. The loop body is empty because ReadByte itself
                        ' advances both positions.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1 having reached its end is taken as a match, and the provider returns
                        ' without adding the schema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both buffers whether the method returns from inside the
                ' loop or falls through to the Add.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no registered schema matched, or none existed for that namespace. The
        ' dataset schema is registered here so the returned type's wildcard has a schema to refer
        ' to.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events of the AcMemberPointAdjustmentD table; the
    ''' argument carries the typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcMemberPointAdjustmentDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcMemberPointAdjustmentDRowChangeEvent)
    
    ''' <summary>
    ''' Counterpart handler signature for the four typed row events of the AcMemberPointAdjustmentM
    ''' table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcMemberPointAdjustmentMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcMemberPointAdjustmentMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcMemberPointAdjustmentDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcMemberPointAdjustmentDRow)
        
        ''' <summary>
        ''' Table with eighteen columns, a primary key on AcMemberPointAdjustmentDID, and typed add,
        ''' find, remove and event members. These fields cache each column so the row accessors
        ''' avoid lookups by name. InitVars must re-read them whenever the columns collection may
        ''' have been rebuilt.
        ''' </summary>
        Private columnAcMemberPointAdjustmentMID As Global.System.Data.DataColumn
        
        Private columnAcMemberPointAdjustmentDID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnAdjustmentType As Global.System.Data.DataColumn
        
        Private columnPoint As Global.System.Data.DataColumn
        
        Private columnBalancePoint As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnItemDescription As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCustomerName As Global.System.Data.DataColumn
        
        Private columnMemberPointBalance As Global.System.Data.DataColumn
        
        Private columnMemberNo As Global.System.Data.DataColumn
        
        Private columnoPoint As Global.System.Data.DataColumn
        
        Private columnIsNew As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a standalone table named AcMemberPointAdjustmentD with all its columns and
        ''' constraints. The name is set before InitClass because the dataset's InitVars and XML
        ''' paths locate the table by that exact name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcMemberPointAdjustmentD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from a plain table, leaving this one without columns.
        ''' Callers must follow with a Merge and InitVars, as the dataset's IncludeSchema paths do.
        ''' The source table must belong to a DataSet, because its DataSet property is read without
        ''' a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source's dataset. In the usual
            ' case this table therefore keeps inheriting the value from the dataset it joins
            ' rather than fixing it explicitly.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, so two distinct CultureInfo
            ' objects for en-US count as equal and the locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same copy-only-if-different rule, while Prefix and
            ' MinimumCapacity are always copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialization data, then binds the column fields. This is why
        ''' the dataset's binary path can pass False to its own InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached DataColumn objects. They are Nothing until InitClass
        ''' or InitVars has run, and they still refer to old columns if the collection was rebuilt
        ''' without a following InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcMemberPointAdjustmentMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcMemberPointAdjustmentMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcMemberPointAdjustmentDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcMemberPointAdjustmentDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdjustmentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustmentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BalancePointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalancePoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDescription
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
        Public ReadOnly Property AcCustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberPointBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberPointBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property oPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNew
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted, because DataRowCollection keeps
        ''' those until AcceptChanges removes them.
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
        ''' Positional access cast to the typed row. An index outside 0 to Count minus 1 throws from
        ''' the Rows collection, and a row marked Deleted is still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcMemberPointAdjustmentDRow
            Get
                Return CType(Me.Rows(index),AcMemberPointAdjustmentDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the matching base handling by the On overrides below; each event carries
        ''' the typed row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentDRowChanging As AcMemberPointAdjustmentDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentDRowChanged As AcMemberPointAdjustmentDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentDRowDeleting As AcMemberPointAdjustmentDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentDRowDeleted As AcMemberPointAdjustmentDRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that is already built, normally one from NewAcMemberPointAdjustmentDRow.
        ''' Rows.Add refuses a row that belongs to another table or has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcMemberPointAdjustmentDRow(ByVal row As AcMemberPointAdjustmentDRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, and returns it so the caller can keep working
        ''' with the stored row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcMemberPointAdjustmentDRow(ByVal AcMemberPointAdjustmentMID As String, ByVal AcMemberPointAdjustmentDID As String, ByVal ItemNo As Integer, ByVal AdjustmentType As String, ByVal Point As Decimal, ByVal BalancePoint As Decimal, ByVal AcCustomerID As String, ByVal ItemDescription As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCustomerName As String, ByVal MemberPointBalance As Decimal, ByVal MemberNo As String, ByVal oPoint As Decimal, ByVal IsNew As String) As AcMemberPointAdjustmentDRow
            Dim rowAcMemberPointAdjustmentDRow As AcMemberPointAdjustmentDRow = CType(Me.NewRow,AcMemberPointAdjustmentDRow)
            ' Values must line up with the column order from InitClass: index 0
            ' AcMemberPointAdjustmentMID, 1 AcMemberPointAdjustmentDID, 4 Point, 16 oPoint, 17
            ' IsNew. Inserting a column in InitClass without changing this array would shift every
            ' later value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {AcMemberPointAdjustmentMID, AcMemberPointAdjustmentDID, ItemNo, AdjustmentType, Point, BalancePoint, AcCustomerID, ItemDescription, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCustomerName, MemberPointBalance, MemberNo, oPoint, IsNew}
            ' Assigning ItemArray puts each value through its column's type and length rules. For
            ' example, a 41-character AcMemberPointAdjustmentDID or a two-character IsNew is
            ' refused before the row is stored.
            rowAcMemberPointAdjustmentDRow.ItemArray = columnValuesArray
            ' Rows.Add applies the key and not-null rules. A duplicate AcMemberPointAdjustmentDID
            ' raises a ConstraintException, and the row is not added.
            Me.Rows.Add(rowAcMemberPointAdjustmentDRow)
            Return rowAcMemberPointAdjustmentDRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key set by the PK_AcMemberPointAdjustmentD constraint and returns
        ''' Nothing when no row has that key. String keys are compared according to the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcMemberPointAdjustmentDID(ByVal AcMemberPointAdjustmentDID As String) As AcMemberPointAdjustmentDRow
            Return CType(Me.Rows.Find(New Object() {AcMemberPointAdjustmentDID}),AcMemberPointAdjustmentDRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows. InitVars then points the clone's column fields at its
        ''' own columns rather than at this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcMemberPointAdjustmentDDataTable = CType(MyBase.Clone,AcMemberPointAdjustmentDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create an instance of this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcMemberPointAdjustmentDDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name. A column missing from Columns leaves its field
        ''' Nothing, and any typed row property that uses that column then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcMemberPointAdjustmentMID = MyBase.Columns("AcMemberPointAdjustmentMID")
            Me.columnAcMemberPointAdjustmentDID = MyBase.Columns("AcMemberPointAdjustmentDID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnAdjustmentType = MyBase.Columns("AdjustmentType")
            Me.columnPoint = MyBase.Columns("Point")
            Me.columnBalancePoint = MyBase.Columns("BalancePoint")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnMemberPointBalance = MyBase.Columns("MemberPointBalance")
            Me.columnMemberNo = MyBase.Columns("MemberNo")
            Me.columnoPoint = MyBase.Columns("oPoint")
            Me.columnIsNew = MyBase.Columns("IsNew")
        End Sub
        
        ''' <summary>
        ''' Creates all eighteen columns as XML elements, in the order
        ''' AddAcMemberPointAdjustmentDRow relies on, then adds the key constraint and the
        ''' per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcMemberPointAdjustmentMID = New Global.System.Data.DataColumn("AcMemberPointAdjustmentMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberPointAdjustmentMID)
            Me.columnAcMemberPointAdjustmentDID = New Global.System.Data.DataColumn("AcMemberPointAdjustmentDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberPointAdjustmentDID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnAdjustmentType = New Global.System.Data.DataColumn("AdjustmentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustmentType)
            Me.columnPoint = New Global.System.Data.DataColumn("Point", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoint)
            Me.columnBalancePoint = New Global.System.Data.DataColumn("BalancePoint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalancePoint)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnItemDescription = New Global.System.Data.DataColumn("ItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDescription)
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
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnMemberPointBalance = New Global.System.Data.DataColumn("MemberPointBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberPointBalance)
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnoPoint = New Global.System.Data.DataColumn("oPoint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoPoint)
            Me.columnIsNew = New Global.System.Data.DataColumn("IsNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNew)
            ' The final True makes this unique constraint the primary key, which
            ' FindByAcMemberPointAdjustmentDID and Rows.Find rely on. Being the key also keeps
            ' AcMemberPointAdjustmentDID from holding nulls.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcMemberPointAdjustmentD", New Global.System.Data.DataColumn() {Me.columnAcMemberPointAdjustmentDID}, true))
            ' Columns set to AllowDBNull False must hold a value when a row is added or an edit
            ' ends. The others (ItemDescription, CreateBy, CreateDate, EditBy, EditDate, MemberNo)
            ' may stay DBNull and get IsXxxNull and SetXxxNull helpers on the row.
            Me.columnAcMemberPointAdjustmentMID.AllowDBNull = false
            ' MaxLength limits string values by character count. Here the limit is 40, so a
            ' 40-character ID is accepted and a 41-character one is refused with an exception.
            Me.columnAcMemberPointAdjustmentMID.MaxLength = 40
            Me.columnAcMemberPointAdjustmentDID.AllowDBNull = false
            Me.columnAcMemberPointAdjustmentDID.Unique = true
            Me.columnAcMemberPointAdjustmentDID.MaxLength = 40
            Me.columnItemNo.AllowDBNull = false
            Me.columnAdjustmentType.AllowDBNull = false
            ' AdjustmentType is required and holds at most 5 characters.
            Me.columnAdjustmentType.MaxLength = 5
            Me.columnPoint.AllowDBNull = false
            Me.columnBalancePoint.AllowDBNull = false
            ' AcCustomerID is required and capped at 20 characters; AcCustomerName below is
            ' required with a cap of 100.
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.MaxLength = 20
            ' CreateBy and EditBy may be null but are capped at 20 characters when set.
            ' ItemDescription gets no MaxLength, so it keeps the default of no limit.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCustomerName.AllowDBNull = false
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnMemberPointBalance.AllowDBNull = false
            Me.columnMemberNo.MaxLength = 100
            Me.columnoPoint.AllowDBNull = false
            ' IsNew is required and limited to a single character.
            Me.columnIsNew.AllowDBNull = false
            Me.columnIsNew.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose columns all start as DBNull, since no DefaultValue is
        ''' set. It joins the table only when passed to AddAcMemberPointAdjustmentDRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcMemberPointAdjustmentDRow() As AcMemberPointAdjustmentDRow
            Return CType(Me.NewRow,AcMemberPointAdjustmentDRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so rows this table creates, including rows made while loading
        ''' or merging, are AcMemberPointAdjustmentDRow instances. The casts in the event overrides
        ''' depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcMemberPointAdjustmentDRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it creates arrays of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcMemberPointAdjustmentDRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first. The typed event is raised only when a handler is attached,
        ''' checked through the event's implicit backing field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcMemberPointAdjustmentDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentDRowChanged(Me, New AcMemberPointAdjustmentDRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a handler propagates to the
        ''' code making the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcMemberPointAdjustmentDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentDRowChanging(Me, New AcMemberPointAdjustmentDRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. At that point the row's current values can no
        ''' longer be read; only its Original version can.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcMemberPointAdjustmentDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentDRowDeleted(Me, New AcMemberPointAdjustmentDRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcMemberPointAdjustmentDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentDRowDeleting(Me, New AcMemberPointAdjustmentDRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection at once instead of marking it Deleted, so no pending
        ''' deletion is left for change tracking. The row's Delete method is the call that records a
        ''' removal as a change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcMemberPointAdjustmentDRow(ByVal row As AcMemberPointAdjustmentDRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Static provider named in this table's XmlSchemaProviderAttribute. The returned type
        ''' allows optional inline XSD followed by one DiffGram element, and fixes two attributes
        ''' naming the dataset's namespace and this table's class. The dataset's schema is then
        ''' registered in xs with the same duplicate check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims20990AcMemberPointAdjustmentMDM = New ims20990AcMemberPointAdjustmentMDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the XML Schema wildcard appear any
            ' number of times, including not at all. Lax processing validates it only where a
            ' matching schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard targets the DiffGram namespace with MinOccurs 1 and the default
            ' MaxOccurs of 1, so exactly one such element is expected.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed values pin the namespace attribute to the dataset's namespace and
            ' tableTypeName to this class name, identifying the typed table the content belongs
            ' to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcMemberPointAdjustmentDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A new dataset is built only to obtain the complete schema, which covers both tables.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcMemberPointAdjustmentMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcMemberPointAdjustmentMRow)
        
        ''' <summary>
        ''' Table with eleven columns keyed on AcMemberPointAdjustmentMID. It follows the same
        ''' structure and members as the AcMemberPointAdjustmentD table, with a cached field for
        ''' each of its own columns.
        ''' </summary>
        Private columnAcMemberPointAdjustmentMID As Global.System.Data.DataColumn
        
        Private columnAcMemberPointAdjustmentMDocNo As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a standalone AcMemberPointAdjustmentM table. Its name is set before InitClass
        ''' for the same by-name lookups as the other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcMemberPointAdjustmentM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same settings-only copy as the other table's Friend constructor. A Merge and InitVars
        ''' must follow before the table has columns and bound fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcMemberPointAdjustmentMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcMemberPointAdjustmentMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcMemberPointAdjustmentMDocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcMemberPointAdjustmentMDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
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
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcMemberPointAdjustmentMRow
            Get
                Return CType(Me.Rows(index),AcMemberPointAdjustmentMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentMRowChanging As AcMemberPointAdjustmentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentMRowChanged As AcMemberPointAdjustmentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentMRowDeleting As AcMemberPointAdjustmentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcMemberPointAdjustmentMRowDeleted As AcMemberPointAdjustmentMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcMemberPointAdjustmentMRow(ByVal row As AcMemberPointAdjustmentMRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Same one-call build as for the other table. Values map by position to the eleven
        ''' columns, for example index 2 DocumentDate, 9 Stamp and 10 AcLocationDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcMemberPointAdjustmentMRow(ByVal AcMemberPointAdjustmentMID As String, ByVal AcMemberPointAdjustmentMDocNo As String, ByVal DocumentDate As Date, ByVal AcLocationID As String, ByVal Remark As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcLocationDesc As String) As AcMemberPointAdjustmentMRow
            Dim rowAcMemberPointAdjustmentMRow As AcMemberPointAdjustmentMRow = CType(Me.NewRow,AcMemberPointAdjustmentMRow)
            Dim columnValuesArray() As Object = New Object() {AcMemberPointAdjustmentMID, AcMemberPointAdjustmentMDocNo, DocumentDate, AcLocationID, Remark, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc}
            rowAcMemberPointAdjustmentMRow.ItemArray = columnValuesArray
            ' A second row with an existing AcMemberPointAdjustmentMID is refused by the primary
            ' key at this Add.
            Me.Rows.Add(rowAcMemberPointAdjustmentMRow)
            Return rowAcMemberPointAdjustmentMRow
        End Function
        
        ''' <summary>
        ''' Key lookup on AcMemberPointAdjustmentMID that returns Nothing when the key is absent. No
        ''' relation links the two tables, so matching D rows are found by filtering the other table
        ''' on its AcMemberPointAdjustmentMID column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcMemberPointAdjustmentMID(ByVal AcMemberPointAdjustmentMID As String) As AcMemberPointAdjustmentMRow
            Return CType(Me.Rows.Find(New Object() {AcMemberPointAdjustmentMID}),AcMemberPointAdjustmentMRow)
        End Function
        
        ''' <summary>
        ''' Schema-only copy whose column fields are re-bound to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcMemberPointAdjustmentMDataTable = CType(MyBase.Clone,AcMemberPointAdjustmentMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcMemberPointAdjustmentMDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the eleven column fields by name after the columns collection has been built or
        ''' rebuilt, as after a Merge or Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcMemberPointAdjustmentMID = MyBase.Columns("AcMemberPointAdjustmentMID")
            Me.columnAcMemberPointAdjustmentMDocNo = MyBase.Columns("AcMemberPointAdjustmentMDocNo")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
        End Sub
        
        ''' <summary>
        ''' Creates the eleven columns in the order AddAcMemberPointAdjustmentMRow expects, then
        ''' adds the primary key and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcMemberPointAdjustmentMID = New Global.System.Data.DataColumn("AcMemberPointAdjustmentMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberPointAdjustmentMID)
            Me.columnAcMemberPointAdjustmentMDocNo = New Global.System.Data.DataColumn("AcMemberPointAdjustmentMDocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberPointAdjustmentMDocNo)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            ' Primary key on AcMemberPointAdjustmentMID, which backs
            ' FindByAcMemberPointAdjustmentMID and keeps the ID unique and non-null.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcMemberPointAdjustmentM", New Global.System.Data.DataColumn() {Me.columnAcMemberPointAdjustmentMID}, true))
            Me.columnAcMemberPointAdjustmentMID.AllowDBNull = false
            Me.columnAcMemberPointAdjustmentMID.Unique = true
            Me.columnAcMemberPointAdjustmentMID.MaxLength = 40
            ' Required columns are the ID (40 characters), AcMemberPointAdjustmentMDocNo (20),
            ' DocumentDate, AcLocationID (20), Stamp and AcLocationDesc (100). Remark, CreateBy,
            ' CreateDate, EditBy and EditDate may be DBNull.
            Me.columnAcMemberPointAdjustmentMDocNo.AllowDBNull = false
            Me.columnAcMemberPointAdjustmentMDocNo.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.MaxLength = 20
            ' Remark may be null but is capped at 100 characters when set.
            Me.columnRemark.MaxLength = 100
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Detached row with every column DBNull. The required columns must be filled before it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcMemberPointAdjustmentMRow() As AcMemberPointAdjustmentMRow
            Return CType(Me.NewRow,AcMemberPointAdjustmentMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcMemberPointAdjustmentMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcMemberPointAdjustmentMRow)
        End Function
        
        ''' <summary>
        ''' The typed events of this table follow the same pattern: base handling first, then the
        ''' typed event if anyone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcMemberPointAdjustmentMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentMRowChanged(Me, New AcMemberPointAdjustmentMRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcMemberPointAdjustmentMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentMRowChanging(Me, New AcMemberPointAdjustmentMRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcMemberPointAdjustmentMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentMRowDeleted(Me, New AcMemberPointAdjustmentMRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcMemberPointAdjustmentMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcMemberPointAdjustmentMRowDeleting(Me, New AcMemberPointAdjustmentMRowChangeEvent(CType(e.Row,AcMemberPointAdjustmentMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted. Removing an M row leaves any D
        ''' rows with the same AcMemberPointAdjustmentMID in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcMemberPointAdjustmentMRow(ByVal row As AcMemberPointAdjustmentMRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider shape as the other table's; only the fixed tableTypeName value
        ''' differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims20990AcMemberPointAdjustmentMDM = New ims20990AcMemberPointAdjustmentMDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcMemberPointAdjustmentMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class AcMemberPointAdjustmentDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row class whose properties read and write through the cached column fields of its owning
        ''' typed table. This field holds that table, captured once at construction.
        ''' </summary>
        Private tableAcMemberPointAdjustmentD As AcMemberPointAdjustmentDDataTable
        
        ''' <summary>
        ''' The table's NewRowFromBuilder creates rows through this constructor, so Me.Table is the
        ''' typed table and the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcMemberPointAdjustmentD = CType(Me.Table,AcMemberPointAdjustmentDDataTable)
        End Sub
        
        ''' <summary>
        ''' Required columns get plain getters. On a fresh row from NewAcMemberPointAdjustmentDRow
        ''' the value is DBNull, so reading it before assignment throws InvalidCastException rather
        ''' than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentMID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentMIDColumn),String)
            End Get
            Set
                ' Setters store the value through the DataRow indexer, so the column's type and
                ' length rules apply there. For rows already in the table, the changing and
                ' changed events fire.
                Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentDID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustmentType() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AdjustmentTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.AdjustmentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Point, BalancePoint, MemberPointBalance and oPoint are Decimal columns with no range
        ''' limits set, so negative values and zero are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Point() As Decimal
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.PointColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.PointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BalancePoint() As Decimal
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.BalancePointColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.BalancePointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AcCustomerIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.AcCustomerIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable columns wrap the cast, so a DBNull value surfaces as a StrongTypingException
        ''' naming the column and table, with the InvalidCastException inside. When the value may be
        ''' absent, check IsItemDescriptionNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentD.ItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDescription' in table 'AcMemberPointAdjustmentD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.ItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcMemberPointAdjustmentD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcMemberPointAdjustmentD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcMemberPointAdjustmentD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcMemberPointAdjustmentD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is a required Integer with no range limit, and nothing in this class changes it
        ''' automatically on edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerName() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AcCustomerNameColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.AcCustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberPointBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.MemberPointBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.MemberPointBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentD.MemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberNo' in table 'AcMemberPointAdjustmentD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property oPoint() As Decimal
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.oPointColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.oPointColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNew is read as a required single-character string; nothing here restricts its values
        ''' beyond that length.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsNew() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.IsNewColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.IsNewColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests for DBNull without the cast, so it does not throw for a missing value; call it
        ''' before reading ItemDescription.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentD.ItemDescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, after which IsItemDescriptionNull returns True and the ItemDescription
        ''' getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemDescriptionNull()
            Me(Me.tableAcMemberPointAdjustmentD.ItemDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentD.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcMemberPointAdjustmentD.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentD.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcMemberPointAdjustmentD.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentD.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcMemberPointAdjustmentD.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentD.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcMemberPointAdjustmentD.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' MemberNo may be null; check with this before reading the MemberNo property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMemberNoNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentD.MemberNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMemberNoNull()
            Me(Me.tableAcMemberPointAdjustmentD.MemberNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcMemberPointAdjustmentMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Counterpart row class for the AcMemberPointAdjustmentM table, which caches its owning
        ''' typed table the same way.
        ''' </summary>
        Private tableAcMemberPointAdjustmentM As AcMemberPointAdjustmentMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcMemberPointAdjustmentM = CType(Me.Table,AcMemberPointAdjustmentMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentMID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentMDocNo() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMDocNoColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMDocNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentDate is required, so on a fresh, unset row this getter throws
        ''' InvalidCastException. CreateDate and EditDate wrap the same failure in
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcLocationIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remark is optional; read it only after IsRemarkNull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull test for Remark; SetRemarkNull is the call that clears it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarkNull()
            Me(Me.tableAcMemberPointAdjustmentM.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcMemberPointAdjustmentM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcMemberPointAdjustmentM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcMemberPointAdjustmentM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcMemberPointAdjustmentM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcMemberPointAdjustmentDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event argument pairing the typed row with the DataRowAction reported by the table, such
        ''' as Add, Change or Delete. Both are fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As AcMemberPointAdjustmentDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcMemberPointAdjustmentDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcMemberPointAdjustmentDRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcMemberPointAdjustmentMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pairing of typed row and DataRowAction for events of the AcMemberPointAdjustmentM
        ''' table.
        ''' </summary>
        Private eventRow As AcMemberPointAdjustmentMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcMemberPointAdjustmentMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcMemberPointAdjustmentMRow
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

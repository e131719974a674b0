' Holds customer-per-company settings in a typed ADO.NET DataSet. Each row carries the trade
' debtor control account numbers and descriptions, audit columns and an integer stamp. The outer
' class owns the table, the nested table class owns the typed columns, and the row class reads and
' writes values through those cached column references. The tableAcCusCompanySetting field and the
' table's column fields are shared state: InitVars must look them up again by name whenever the
' Tables or Columns collections are rebuilt. That happens during binary or XML deserialization,
' cloning, and table removal; if it is skipped, the typed accessors return Nothing or stale
' objects.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20781AcCusCompanySettingDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims20781AcCusCompanySettingDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table stored in MyBase.Tables under the name "AcCusCompanySetting".
    ''' It is valid only after InitClass or InitVars has set it. Any path that replaces the Tables
    ''' collection must call InitVars afterwards, or this field keeps pointing at a table that no
    ''' longer belongs to the set.
    ''' </summary>
    Private tableAcCusCompanySetting As AcCusCompanySettingDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass sets the same value again, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument tells the base constructor not to build the schema itself, so the
        ' branches below decide how the schema is restored.
        MyBase.New(info, context, false)
        ' Binary path: the base constructor has already rebuilt the tables. InitVars(False) only
        ' rebinds the table field; the table's own serialization constructor has already bound its
        ' column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema travels as a string stored under the "XmlSchema" key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. The matching table
        ' is wrapped in the typed table class so that its rows become AcCusCompanySettingRow, and
        ' the set-level properties are copied across. The wrapping constructor copies no columns,
        ' so Merge with MissingSchemaAction.Add must run before InitVars. Otherwise the column
        ' fields would find nothing to bind.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcCusCompanySetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCompanySettingDataTable(ds.Tables("AcCusCompanySetting")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the columns and constraints of the loaded schema to the typed table, and
            ' adds any other tables from that schema, without copying preserved changes.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' For any other mode, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because the data is matched to tables
        ' and columns that must already be present.
        Me.GetSerializationData(info, context)
        ' This constructor bypasses the public one, so the removal handler has to be attached
        ' again here.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCompanySetting() As AcCusCompanySettingDataTable
        Get
            ' Returns the cached field rather than looking the table up by name. It is Nothing
            ' after the table has been removed from Tables.
            Return Me.tableAcCusCompanySetting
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
        ' The base Clone copies the schema but not the rows into a new instance of this type.
        ' InitVars then rebinds the clone's fields to the tables the clone actually holds. The
        ' serialization mode is copied separately because it is kept in a local field rather than
        ' in the schema.
        Dim cln As ims20781AcCusCompanySettingDM = CType(MyBase.Clone,ims20781AcCusCompanySettingDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops Tables from being persisted by the designer, because InitClass
        ' recreates the table on construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reason as ShouldSerializeTables: InitClass creates no relations, so none are
        ' persisted.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reads the set from an XmlReader. With an embedded schema, Reset first empties all tables
        ' so the table read from XML is not added alongside the existing one. The removal fires
        ' SchemaChanged, which leaves the cached field as Nothing until InitVars runs at the end.
        ' Without an embedded schema, ReadXml fills the existing typed schema and the fields are
        ' rebound.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml loads both the inline schema and the rows into the temporary set; the Merge
            ' below then copies the rows into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcCusCompanySetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCompanySettingDataTable(ds.Tables("AcCusCompanySetting")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the set's schema into a memory stream and parses it back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound to 0 after writing; otherwise XmlSchema.Read would start at
        ' the end and find no content.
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
        Me.tableAcCusCompanySetting = CType(MyBase.Tables("AcCusCompanySetting"),AcCusCompanySettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCompanySetting) Is Nothing) Then
                Me.tableAcCusCompanySetting.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the fixed set name used as the XML root element and turns on constraint
        ' enforcement. It then creates the single typed table and adds it; this is the only place
        ' where the table is constructed with its full column set for the set.
        Me.DataSetName = "ims20781AcCusCompanySettingDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusCompanySetting = New AcCusCompanySettingDataTable()
        MyBase.Tables.Add(Me.tableAcCusCompanySetting)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCompanySetting() As Boolean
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
        Dim ds As ims20781AcCusCompanySettingDM = New ims20781AcCusCompanySettingDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard lets the content be whatever the registered set schema describes, instead
        ' of repeating the table structure inline.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison is needed only when the namespace is already present; otherwise the
        ' schema is simply added below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The set's schema is written to s1 once and reused for every candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each candidate stops the bytes of an earlier, longer
                    ' schema from lingering after a shorter one is written.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is checked first, because schemas of different lengths cannot
                    ' be identical and the byte loop can be skipped.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop body is empty because ReadByte advances both streams. For
                        ' example, with two 500-byte schemas that differ at byte 120, the loop
                        ' stops with s1.Position at 121 rather than 500, so the next candidate is
                        ' tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, so the existing registration
                        ' is reused and xs is left unchanged.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on the early return and on the
                ' fall-through path alike.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No identical schema was found, so this set's schema is registered before the type is
        ' returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCusCompanySettingRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCusCompanySettingRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcCusCompanySettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusCompanySettingRow)
        
        ''' <summary>
        ''' The column fields are set when InitClass creates the columns, and InitVars looks them up
        ''' again by name after cloning or deserialization. The row properties reach their values
        ''' through the matching *Column properties, so a stale or Nothing field breaks those
        ''' accessors.
        ''' </summary>
        Private columnAcCusCompanySettingID As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeDebtorControl As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeDebtorBadDebtControl As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCustomerName As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeDebtorControl As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeDebtorBadDebtControl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCusCompanySetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, so two distinct culture objects with
            ' the same name count as equal and nothing is copied.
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
            ' The base constructor restores the columns from the stream; InitVars then binds the
            ' column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusCompanySettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusCompanySettingID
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
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeDebtorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeDebtorControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeDebtorBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeDebtorBadDebtControl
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
        Public ReadOnly Property AccountDescTradeDebtorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTradeDebtorControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeDebtorBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTradeDebtorBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so this can
                ' exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusCompanySettingRow
            Get
                ' Zero-based index into Rows; an index outside 0 to Count-1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),AcCusCompanySettingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow* overrides below, each after the base
        ''' handling of the same event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusCompanySettingRowChanging As AcCusCompanySettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusCompanySettingRowChanged As AcCusCompanySettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusCompanySettingRowDeleting As AcCusCompanySettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusCompanySettingRowDeleted As AcCusCompanySettingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusCompanySettingRow(ByVal row As AcCusCompanySettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusCompanySettingRow( _
                    ByVal AcCusCompanySettingID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AccountNoTradeDebtorControl As String,  _
                    ByVal AccountNoTradeDebtorBadDebtControl As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AccountDescTradeDebtorControl As String,  _
                    ByVal AccountDescTradeDebtorBadDebtControl As String) As AcCusCompanySettingRow
            ' The array order must match the column order created in InitClass: 13 values, with
            ' Stamp at index 9. Reordering the columns without reordering this array would put the
            ' values in the wrong columns, or fail the type conversion, for example a Date landing
            ' in a String column.
            Dim rowAcCusCompanySettingRow As AcCusCompanySettingRow = CType(Me.NewRow,AcCusCompanySettingRow)
            Dim columnValuesArray() As Object = New Object() {AcCusCompanySettingID, AcCustomerID, AcCompanyID, AccountNoTradeDebtorControl, AccountNoTradeDebtorBadDebtControl, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCustomerName, AccountDescTradeDebtorControl, AccountDescTradeDebtorBadDebtControl}
            rowAcCusCompanySettingRow.ItemArray = columnValuesArray
            ' The Add fires RowChanging and RowChanged with the Add action, which raises the typed
            ' events as well.
            Me.Rows.Add(rowAcCusCompanySettingRow)
            Return rowAcCusCompanySettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusCompanySettingID(ByVal AcCusCompanySettingID As String) As AcCusCompanySettingRow
            ' Relies on the primary key that InitClass sets with the unique constraint flagged as
            ' primary. It returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {AcCusCompanySettingID}),AcCusCompanySettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the columns into a fresh instance made by CreateInstance.
            ' InitVars then points the clone's column fields at its own columns rather than at
            ' this table's.
            Dim cln As AcCusCompanySettingDataTable = CType(MyBase.Clone,AcCusCompanySettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Factory the base class uses when it needs a new table of this type; the
            ' parameterless constructor builds the full column set.
            Return New AcCusCompanySettingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusCompanySettingID = MyBase.Columns("AcCusCompanySettingID")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAccountNoTradeDebtorControl = MyBase.Columns("AccountNoTradeDebtorControl")
            Me.columnAccountNoTradeDebtorBadDebtControl = MyBase.Columns("AccountNoTradeDebtorBadDebtControl")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnAccountDescTradeDebtorControl = MyBase.Columns("AccountDescTradeDebtorControl")
            Me.columnAccountDescTradeDebtorBadDebtControl = MyBase.Columns("AccountDescTradeDebtorBadDebtControl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order that sets their ordinals; ItemArray in
            ' AddAcCusCompanySettingRow depends on this order.
            Me.columnAcCusCompanySettingID = New Global.System.Data.DataColumn("AcCusCompanySettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusCompanySettingID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAccountNoTradeDebtorControl = New Global.System.Data.DataColumn("AccountNoTradeDebtorControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTradeDebtorControl)
            Me.columnAccountNoTradeDebtorBadDebtControl = New Global.System.Data.DataColumn("AccountNoTradeDebtorBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTradeDebtorBadDebtControl)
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
            Me.columnAccountDescTradeDebtorControl = New Global.System.Data.DataColumn("AccountDescTradeDebtorControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTradeDebtorControl)
            Me.columnAccountDescTradeDebtorBadDebtControl = New Global.System.Data.DataColumn("AccountDescTradeDebtorBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTradeDebtorBadDebtControl)
            ' The True flag makes this constraint the primary key on AcCusCompanySettingID, which
            ' is what Rows.Find in FindByAcCusCompanySettingID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusCompanySetting", New Global.System.Data.DataColumn() {Me.columnAcCusCompanySettingID}, true))
            ' The key column rejects DBNull and duplicates, and longer text is rejected: a
            ' 41-character ID fails the 40-character limit.
            Me.columnAcCusCompanySettingID.AllowDBNull = false
            Me.columnAcCusCompanySettingID.Unique = true
            Me.columnAcCusCompanySettingID.Caption = "Record ID"
            Me.columnAcCusCompanySettingID.MaxLength = 40
            ' Customer, company and both control account number columns are required, and each is
            ' limited to 20 characters.
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAccountNoTradeDebtorControl.AllowDBNull = false
            Me.columnAccountNoTradeDebtorControl.Caption = "Trade Debtor Control Account"
            Me.columnAccountNoTradeDebtorControl.MaxLength = 20
            Me.columnAccountNoTradeDebtorBadDebtControl.AllowDBNull = false
            Me.columnAccountNoTradeDebtorBadDebtControl.Caption = "Trade Debtor (Bad Debt) Control Account"
            Me.columnAccountNoTradeDebtorBadDebtControl.MaxLength = 20
            ' Audit columns and Stamp are required but have no captions; only CreateBy and EditBy
            ' have length limits.
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            ' The last three columns keep the default AllowDBNull of True. Their row getters wrap
            ' the DBNull cast failure, and the Is...Null methods are the way to test them before
            ' reading.
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAccountDescTradeDebtorControl.Caption = "Trade Debtor Control Account Description"
            Me.columnAccountDescTradeDebtorControl.MaxLength = 100
            Me.columnAccountDescTradeDebtorBadDebtControl.Caption = "Trade Debtor (Bad Debt) Control Account"
            Me.columnAccountDescTradeDebtorBadDebtControl.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusCompanySettingRow() As AcCusCompanySettingRow
            ' Returns a detached typed row built through NewRowFromBuilder. It joins the table
            ' only when added, and until then its required columns still hold DBNull.
            Return CType(Me.NewRow,AcCusCompanySettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates goes through this factory. That is why the CType casts
            ' to AcCusCompanySettingRow elsewhere succeed.
            Return New AcCusCompanySettingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the row type, so typed row arrays can be created.
            Return GetType(AcCusCompanySettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, so the standard RowChanged handlers see the change before
            ' the typed event is raised.
            MyBase.OnRowChanged(e)
            RaiseEvent AcCusCompanySettingRowChanged(Me, New AcCusCompanySettingRowChangeEvent(CType(e.Row,AcCusCompanySettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the proposed change is applied, after the base RowChanging handling.
            MyBase.OnRowChanging(e)
            RaiseEvent AcCusCompanySettingRowChanging(Me, New AcCusCompanySettingRowChangeEvent(CType(e.Row,AcCusCompanySettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row has been marked deleted; the row object is still passed to
            ' handlers.
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCusCompanySettingRowDeleted(Me, New AcCusCompanySettingRowChangeEvent(CType(e.Row,AcCusCompanySettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete is applied, while the row still has its current values.
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCusCompanySettingRowDeleting(Me, New AcCusCompanySettingRowChangeEvent(CType(e.Row,AcCusCompanySettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusCompanySettingRow(ByVal row As AcCusCompanySettingRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted. Unlike row.Delete,
            ' it leaves no deleted row behind for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20781AcCusCompanySettingDM = New ims20781AcCusCompanySettingDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero to unbounded schema elements with lax processing: they are validated only where
            ' a definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required after the schema elements, since MinOccurs
            ' is 1 and MaxOccurs keeps its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value comes from a freshly built set, so it matches whatever namespace
            ' InitClass leaves on the set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCusCompanySettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Same byte loop as in GetTypedDataSetSchema: the empty body relies on
                            ' ReadByte advancing both streams.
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
            ' No identical schema was found, so the set's schema is registered before the table
            ' type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcCusCompanySettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, taken once in the constructor. Every property reads its column
        ''' object from here.
        ''' </summary>
        Private tableAcCusCompanySetting As AcCusCompanySettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows are built only through NewRowFromBuilder on the typed
            ' table.
            Me.tableAcCusCompanySetting = CType(Me.Table,AcCusCompanySettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusCompanySettingID() As String
            Get
                ' Required-column getters cast directly without a DBNull guard. Reading one on a
                ' new row before it is set throws InvalidCastException, because the column still
                ' holds DBNull.
                Return CType(Me(Me.tableAcCusCompanySetting.AcCusCompanySettingIDColumn),String)
            End Get
            Set
                ' Setters go through the row indexer, so the column's MaxLength and AllowDBNull
                ' rules are checked on assignment.
                Me(Me.tableAcCusCompanySetting.AcCusCompanySettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.AcCustomerIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AcCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeDebtorControl() As String
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.AccountNoTradeDebtorControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AccountNoTradeDebtorControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeDebtorBadDebtControl() As String
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.AccountNoTradeDebtorBadDebtControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AccountNoTradeDebtorBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                ' Dates are stored as Date values and cast back directly; the same DBNull caution
                ' as for the required string columns applies.
                Return CType(Me(Me.tableAcCusCompanySetting.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcCusCompanySetting.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is a required Integer. Reading it before it is set fails the cast, just as
                ' for the other required columns.
                Return CType(Me(Me.tableAcCusCompanySetting.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerName() As String
            Get
                Try 
                    ' Nullable column: the failed cast on DBNull is caught and rethrown as
                    ' StrongTypingException naming the column. Call IsAcCustomerNameNull first to
                    ' avoid the exception.
                    Return CType(Me(Me.tableAcCusCompanySetting.AcCustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerName' in table 'AcCusCompanySetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AcCustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeDebtorControl() As String
            Get
                Try 
                    ' Same DBNull wrapping as AcCustomerName; test it with
                    ' IsAccountDescTradeDebtorControlNull.
                    Return CType(Me(Me.tableAcCusCompanySetting.AccountDescTradeDebtorControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescTradeDebtorControl' in table 'AcCusCompanySe"& _ 
                            "tting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AccountDescTradeDebtorControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeDebtorBadDebtControl() As String
            Get
                Try 
                    ' Same DBNull wrapping as AcCustomerName; test it with
                    ' IsAccountDescTradeDebtorBadDebtControlNull.
                    Return CType(Me(Me.tableAcCusCompanySetting.AccountDescTradeDebtorBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescTradeDebtorBadDebtControl' in table 'AcCusCom"& _ 
                            "panySetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusCompanySetting.AccountDescTradeDebtorBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCustomerNameNull() As Boolean
            ' True when the column holds DBNull, which is the case the getter would turn into an
            ' exception.
            Return Me.IsNull(Me.tableAcCusCompanySetting.AcCustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCustomerNameNull()
            ' Storing DBNull is allowed here because this column permits nulls. The required
            ' columns have no such method, and storing DBNull in them is rejected.
            Me(Me.tableAcCusCompanySetting.AcCustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescTradeDebtorControlNull() As Boolean
            Return Me.IsNull(Me.tableAcCusCompanySetting.AccountDescTradeDebtorControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescTradeDebtorControlNull()
            ' Clears the description to DBNull; allowed because the column permits nulls.
            Me(Me.tableAcCusCompanySetting.AccountDescTradeDebtorControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescTradeDebtorBadDebtControlNull() As Boolean
            Return Me.IsNull(Me.tableAcCusCompanySetting.AccountDescTradeDebtorBadDebtControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescTradeDebtorBadDebtControlNull()
            ' Clears the bad-debt description to DBNull; allowed because the column permits nulls.
            Me(Me.tableAcCusCompanySetting.AccountDescTradeDebtorBadDebtControlColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcCusCompanySettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set only in the constructor and exposed read-only, so handlers cannot retarget the event
        ''' to another row.
        ''' </summary>
        Private eventRow As AcCusCompanySettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcCusCompanySettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcCusCompanySettingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action from the underlying row event, such as Add, Change or Delete.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

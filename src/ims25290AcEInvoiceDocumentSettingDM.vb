' Holds E-Invoice Document Setting records in memory as a DataSet with one typed table, named
' AcEInvoiceDocumentSetting, whose rows expose each column as a typed property. The dataset owns
' that table and caches it in tableAcShelfType. The table caches its column objects the same way.
' Both caches are re-read by name through InitVars after construction, cloning, deserialization,
' XML reads and schema removals. Rows are created only through the table's NewRowFromBuilder, so
' every row is an AcShelfTypeRow, and each row change is re-raised as a typed event. Two schema
' provider functions give XML serializers a wrapper type and add the full dataset schema to the
' caller's set when no matching copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25290AcEInvoiceDocumentSettingDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25290AcEInvoiceDocumentSettingDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the table named AcEInvoiceDocumentSetting in Tables. InitClass sets it and
    ''' InitVars refreshes it. It becomes Nothing when InitVars runs while no table of that name is
    ''' present, for example after reading a schema that lacks it.
    ''' </summary>
    Private tableAcShelfType As AcShelfTypeDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so serialized forms carry the schema with the data. InitClass
    ''' assigns the same value again, and Clone copies whatever value this instance holds.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset holding the typed table with all its columns and its key. BeginInit
    ''' and EndInit bracket InitClass as one initialization step. The SchemaChanged handler is
    ''' attached to both Tables and Relations, so removing either a table or a relation makes the
    ''' cached table field be re-read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so the same refresh runs whichever
        ' collection reports a change.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from serialized data. Passing False to the base constructor keeps the
    ''' base from constructing the schema itself. This body then takes one of two paths, binary or
    ''' XML, and attaches the SchemaChanged handler on either path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary form: the base has already restored the tables, so only the dataset's table field
        ' needs linking. InitVars(False) skips the table's own InitVars, whose column fields are
        ' set by the table's deserialization constructor.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early Return skips the XML path below, so GetSerializationData runs only for the
            ' XML form.
            Return
        End If
        ' In the XML form the schema travels as a string stored under the key XmlSchema; the row
        ' data is read from the same info later.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a plain DataSet so the typed table can be
        ' created from it and everything else merged in. Otherwise the schema is read straight
        ' into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Only a table with exactly this name is replaced by the typed class. The
            ' AcShelfTypeDataTable(DataTable) constructor copies the name and settings but creates
            ' no columns; the Merge below supplies them.
            If (Not (ds.Tables("AcEInvoiceDocumentSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcShelfTypeDataTable(ds.Tables("AcEInvoiceDocumentSetting")))
            End If
            ' Dataset-level settings are taken from the serialized schema so the restored instance
            ' matches the one that was written.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies every table, column and constraint that ds
            ' has and this instance lacks. This is how the column-less typed table added above
            ' receives its columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only then do the column objects exist for the
            ' table to cache by name.
            Me.InitVars
        Else
            ' Without an inline schema, ReadXmlSchema defines the tables directly on this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, since rows need the columns to load
        ' into.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, later removals from Tables or Relations refresh the cached
        ' table field through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so it reflects Tables as of
    ''' the last InitVars and can be Nothing if that table was absent then.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEInvoiceDocumentSetting() As AcShelfTypeDataTable
        Get
            Return Me.tableAcShelfType
        End Get
    End Property
    
    ''' <summary>
    ''' Kept in its own field. Clone copies it to the clone, while the deserialization paths call
    ''' DetermineSchemaSerializationMode to decide how incoming data is read.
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
    ''' Returns the base collection unchanged; the Hidden attribute keeps design-time serialization
    ''' from writing it out.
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
    ''' Same as Tables: the base relations collection, hidden from design-time serialization.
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
    ''' Override the base DataSet calls when a derived instance must be set up. It repeats the
    ''' constructor's InitClass inside BeginInit/EndInit but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance of this type. InitVars then points the
    ''' clone's cached table and column fields at the tables in the clone's own Tables collection.
    ''' SchemaSerializationMode is copied by hand because it lives in this class's field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25290AcEInvoiceDocumentSettingDM = CType(MyBase.Clone,ims25290AcEInvoiceDocumentSettingDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False tells design-time serialization not to persist the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' False tells design-time serialization not to persist the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset through IXmlSerializable. With an inline schema, Reset discards the
    ''' current contents, and schema and rows are loaded into a plain DataSet. The typed table is
    ''' then rebuilt from that DataSet and merged in, as the deserialization constructor does.
    ''' Otherwise the XML is read straight into this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables first, so the AcEInvoiceDocumentSetting table added
            ' below does not collide with the one made by the constructor.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml reads schema and rows together here, so unlike the constructor's Merge, the
            ' Merge below also brings in the data.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcEInvoiceDocumentSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcShelfTypeDataTable(ds.Tables("AcEInvoiceDocumentSetting")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns to the typed table and then copies in the rows from
            ' ds.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ReadXml loads into the tables already defined on this instance; InitVars afterwards
            ' relinks the cached fields to them.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset schema as an XmlSchema by writing it to a memory stream and parsing it
    ''' back. Both schema provider functions call this on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end, so it is rewound before XmlSchema.Read parses
        ' it.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full refresh: relinks the dataset's table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' When initTable is False, only the dataset's table field is relinked. The binary
    ''' deserialization path calls it that way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType raises InvalidCastException if a table with this name exists but is not an
        ' AcShelfTypeDataTable. If no such table exists, the field becomes Nothing.
        Me.tableAcShelfType = CType(MyBase.Tables("AcEInvoiceDocumentSetting"),AcShelfTypeDataTable)
        If (initTable = true) Then
            ' The Nothing check covers a schema that was loaded without this table.
            If (Not (Me.tableAcShelfType) Is Nothing) Then
                Me.tableAcShelfType.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset defaults, then creates the typed table, whose own constructor builds the
    ''' columns, key and rules, and adds it to Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25290AcEInvoiceDocumentSettingDM"
        Me.Prefix = ""
        ' With EnforceConstraints True, a change that breaks the primary key or a non-null rule
        ' raises an exception.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcShelfType = New AcShelfTypeDataTable()
        ' The table must be in Tables for the name lookup in InitVars to find it again later.
        MyBase.Tables.Add(Me.tableAcShelfType)
    End Sub
    
    ''' <summary>
    ''' ShouldSerialize method matched by name to the AcEInvoiceDocumentSetting property; False
    ''' keeps design-time serialization from persisting the table through that property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceDocumentSetting() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a refresh. After a table or relation leaves, InitVars re-reads the
    ''' table by name, so the field becomes Nothing if this table was the one removed. Additions do
    ''' nothing here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' whose content is one wildcard element in the dataset's namespace. It also makes sure xs
    ''' holds the dataset's full schema so that content can be validated. Each call builds a new
    ''' instance only to obtain that schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims25290AcEInvoiceDocumentSettingDM = New ims25290AcEInvoiceDocumentSettingDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard is bound to the instance's Namespace, so it accepts elements in the dataset
        ' schema's namespace.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is serialized and
        ' compared with this schema byte by byte before anything is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once and reused for every comparison in the loop below.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each candidate, so its contents and length reflect
                    ' only that schema.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Differing lengths skip the candidate without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance together while their bytes are equal. The loop
                        ' stops at the first unequal pair or at the end of s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 ends the search and returns type without adding
                        ' dsSchema. For example, two identical 900-byte schemas leave s1.Position
                        ' at 900, equal to s1.Length.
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
        ' Reached when xs has no schema for this namespace or no candidate ended the search, so
        ' the dataset schema is added for the returned wildcard type to resolve against.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four row events; e carries the typed row and the
    ''' DataRowAction that caused the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcShelfTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AcShelfTypeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcShelfTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShelfTypeRow)
        
        ''' <summary>
        ''' Primary key column: a required String of at most 40 characters, with no duplicates
        ''' allowed.
        ''' </summary>
        Private columnAcEInvoiceDocumentSettingID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most 100 characters.
        ''' </summary>
        Private columnAcEInvoiceDocumentSettingDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most 40 characters.
        ''' </summary>
        Private columnDocumentTypeID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most one character, with no default value, so callers must set it.
        ''' </summary>
        Private columnIsActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String; new rows start with N.
        ''' </summary>
        Private columnIsEnableAutoReadyToSubmit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most one character; new rows start with N.
        ''' </summary>
        Private columnIsEnableAutoSubmit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most 20 characters; new rows start with NA.
        ''' </summary>
        Private columnAcEInvoiceDocumentTypeID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most 100 characters; new rows start with Open.
        ''' </summary>
        Private columnAcEInvoiceDocumentFlowID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String of at most one character; new rows start with N.
        ''' </summary>
        Private columnIsEnableUserLevelSetting As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional String of at most 20 characters; the row exposes IsCreateByNull and
        ''' SetCreateByNull for it.
        ''' </summary>
        Private columnCreateBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional Date; the row exposes IsCreateDateNull and SetCreateDateNull for it.
        ''' </summary>
        Private columnCreateDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional String of at most 20 characters, paired with IsEditByNull and SetEditByNull.
        ''' </summary>
        Private columnEditBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional Date, paired with IsEditDateNull and SetEditDateNull.
        ''' </summary>
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required Integer with no default, so a row whose Stamp is left null fails the non-null
        ''' rule when added.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The remaining four columns are required Strings of at most 100 characters with no
        ''' default.
        ''' </summary>
        Private columnAcEInvoiceDocumentTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentFlowDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Standalone table. It sets the name the dataset looks it up by, then builds the columns,
        ''' key and rules inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name must match the AcEInvoiceDocumentSetting lookups in the dataset's
            ' InitVars, constructor and ReadXmlSerializable.
            Me.TableName = "AcEInvoiceDocumentSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the settings of an untyped table read from a schema. The table must belong to a
        ''' DataSet, since table.DataSet is read. No columns are created here; the caller's Merge
        ''' adds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the table differs from
            ' its dataset, so values it merely inherited stay inherited after it joins this
            ' dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization: the base restores the columns and rows, then InitVars links the
        ''' column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties below return the cached column objects, for use in expressions,
        ''' binding, Find or the row indexer. Each returns the field last set by InitClass or
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentSettingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentSettingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentSettingDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentTypeID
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
        Public ReadOnly Property IsEnableAutoReadyToSubmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAutoReadyToSubmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableAutoSubmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAutoSubmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentFlowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentFlowID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableUserLevelSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableUserLevelSetting
            End Get
        End Property
        
        ''' <summary>
        ''' The audit columns CreateBy through EditDate are the only ones that may hold DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stamp is the only Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentFlowDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentFlowDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentOverallFlowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentOverallFlowID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentOverallFlowDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentOverallFlowDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked Deleted until their changes are accepted.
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
        ''' The index is zero-based over Rows. The cast succeeds because NewRowFromBuilder makes
        ''' every row in the table an AcShelfTypeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcShelfTypeRow
            Get
                Return CType(Me.Rows(index),AcShelfTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging before an add or edit is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShelfTypeRowChanging As AcShelfTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after an add or edit takes effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShelfTypeRowChanged As AcShelfTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before a row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShelfTypeRowDeleting As AcShelfTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted after a row is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShelfTypeRowDeleted As AcShelfTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewAcShelfTypeRow. The row must not already belong to a table, and
        ''' the key and non-null rules are checked as it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcShelfTypeRow(ByVal row As AcShelfTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from one value per column, adds it and returns it. The parameters follow
        ''' the column order from InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcShelfTypeRow( _
                    ByVal AcEInvoiceDocumentSettingID As String,  _
                    ByVal AcEInvoiceDocumentSettingDesc As String,  _
                    ByVal DocumentTypeID As String,  _
                    ByVal IsActive As String,  _
                    ByVal IsEnableAutoReadyToSubmit As String,  _
                    ByVal IsEnableAutoSubmit As String,  _
                    ByVal AcEInvoiceDocumentTypeID As String,  _
                    ByVal AcEInvoiceDocumentFlowID As String,  _
                    ByVal IsEnableUserLevelSetting As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcEInvoiceDocumentTypeDesc As String,  _
                    ByVal AcEInvoiceDocumentFlowDesc As String,  _
                    ByVal AcEInvoiceDocumentOverallFlowID As String,  _
                    ByVal AcEInvoiceDocumentOverallFlowDesc As String) As AcShelfTypeRow
            Dim rowAcShelfTypeRow As AcShelfTypeRow = CType(Me.NewRow,AcShelfTypeRow)
            ' ItemArray assigns by position, so this order must stay in step with the column order
            ' in InitClass. CreateDate and EditDate go in as Date values and Stamp as an Integer.
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceDocumentSettingID, AcEInvoiceDocumentSettingDesc, DocumentTypeID, IsActive, IsEnableAutoReadyToSubmit, IsEnableAutoSubmit, AcEInvoiceDocumentTypeID, AcEInvoiceDocumentFlowID, IsEnableUserLevelSetting, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcEInvoiceDocumentTypeDesc, AcEInvoiceDocumentFlowDesc, AcEInvoiceDocumentOverallFlowID, AcEInvoiceDocumentOverallFlowDesc}
            rowAcShelfTypeRow.ItemArray = columnValuesArray
            ' Adding checks the key; for example, a second row whose AcEInvoiceDocumentSettingID
            ' is already in the table raises a ConstraintException.
            Me.Rows.Add(rowAcShelfTypeRow)
            Return rowAcShelfTypeRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by the primary key set in InitClass and returns Nothing when no row has
        ''' that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceDocumentSettingID(ByVal AcEInvoiceDocumentSettingID As String) As AcShelfTypeRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceDocumentSettingID}),AcShelfTypeRow)
        End Function
        
        ''' <summary>
        ''' Base Clone copies the columns and constraints into a new table from CreateInstance;
        ''' InitVars then links the clone's fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShelfTypeDataTable = CType(MyBase.Clone,AcShelfTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create this typed class, not a plain DataTable, when it copies the table,
        ''' as Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShelfTypeDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads each column field by name. A column absent from the table leaves its field
        ''' Nothing, and the row property that uses it fails when called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceDocumentSettingID = MyBase.Columns("AcEInvoiceDocumentSettingID")
            Me.columnAcEInvoiceDocumentSettingDesc = MyBase.Columns("AcEInvoiceDocumentSettingDesc")
            Me.columnDocumentTypeID = MyBase.Columns("DocumentTypeID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnIsEnableAutoReadyToSubmit = MyBase.Columns("IsEnableAutoReadyToSubmit")
            Me.columnIsEnableAutoSubmit = MyBase.Columns("IsEnableAutoSubmit")
            Me.columnAcEInvoiceDocumentTypeID = MyBase.Columns("AcEInvoiceDocumentTypeID")
            Me.columnAcEInvoiceDocumentFlowID = MyBase.Columns("AcEInvoiceDocumentFlowID")
            Me.columnIsEnableUserLevelSetting = MyBase.Columns("IsEnableUserLevelSetting")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcEInvoiceDocumentTypeDesc = MyBase.Columns("AcEInvoiceDocumentTypeDesc")
            Me.columnAcEInvoiceDocumentFlowDesc = MyBase.Columns("AcEInvoiceDocumentFlowDesc")
            Me.columnAcEInvoiceDocumentOverallFlowID = MyBase.Columns("AcEInvoiceDocumentOverallFlowID")
            Me.columnAcEInvoiceDocumentOverallFlowDesc = MyBase.Columns("AcEInvoiceDocumentOverallFlowDesc")
        End Sub
        
        ''' <summary>
        ''' Creates the 18 columns in a fixed order, then the key, the per-column rules and the
        ''' extended properties. AddAcShelfTypeRow's value array depends on this column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element when the table is written
            ' as XML.
            Me.columnAcEInvoiceDocumentSettingID = New Global.System.Data.DataColumn("AcEInvoiceDocumentSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentSettingID)
            Me.columnAcEInvoiceDocumentSettingDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentSettingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentSettingDesc)
            Me.columnDocumentTypeID = New Global.System.Data.DataColumn("DocumentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTypeID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnIsEnableAutoReadyToSubmit = New Global.System.Data.DataColumn("IsEnableAutoReadyToSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoReadyToSubmit)
            Me.columnIsEnableAutoSubmit = New Global.System.Data.DataColumn("IsEnableAutoSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoSubmit)
            Me.columnAcEInvoiceDocumentTypeID = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeID)
            Me.columnAcEInvoiceDocumentFlowID = New Global.System.Data.DataColumn("AcEInvoiceDocumentFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentFlowID)
            Me.columnIsEnableUserLevelSetting = New Global.System.Data.DataColumn("IsEnableUserLevelSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableUserLevelSetting)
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
            Me.columnAcEInvoiceDocumentTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeDesc)
            Me.columnAcEInvoiceDocumentFlowDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentFlowDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentFlowDesc)
            Me.columnAcEInvoiceDocumentOverallFlowID = New Global.System.Data.DataColumn("AcEInvoiceDocumentOverallFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallFlowID)
            Me.columnAcEInvoiceDocumentOverallFlowDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentOverallFlowDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallFlowDesc)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByAcEInvoiceDocumentSettingID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShelfType", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceDocumentSettingID}, true))
            Me.columnAcEInvoiceDocumentSettingID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentSettingID.Unique = true
            Me.columnAcEInvoiceDocumentSettingID.Caption = "E-Invoice Document Setting ID"
            ' MaxLength caps string values; setting a longer value, such as a 41-character ID
            ' here, raises an ArgumentException.
            Me.columnAcEInvoiceDocumentSettingID.MaxLength = 40
            Me.columnAcEInvoiceDocumentSettingDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentSettingDesc.Caption = "Description"
            Me.columnAcEInvoiceDocumentSettingDesc.MaxLength = 100
            Me.columnDocumentTypeID.AllowDBNull = false
            Me.columnDocumentTypeID.Caption = "Document Type ID"
            Me.columnDocumentTypeID.MaxLength = 40
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnIsEnableAutoReadyToSubmit.AllowDBNull = false
            Me.columnIsEnableAutoReadyToSubmit.Caption = "Is Enable Auto Ready To Submit"
            ' DefaultValue fills new rows, so a row can be added without setting this flag;
            ' AddAcShelfTypeRow still sets it explicitly.
            Me.columnIsEnableAutoReadyToSubmit.DefaultValue = "N"
            Me.columnIsEnableAutoSubmit.AllowDBNull = false
            Me.columnIsEnableAutoSubmit.Caption = "Is Enable Auto Submit"
            Me.columnIsEnableAutoSubmit.DefaultValue = "N"
            Me.columnIsEnableAutoSubmit.MaxLength = 1
            Me.columnAcEInvoiceDocumentTypeID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeID.Caption = "E-Invoice Document Type ID"
            ' NA here and Open below are the starting values for the type and flow IDs on rows
            ' made by NewAcShelfTypeRow.
            Me.columnAcEInvoiceDocumentTypeID.DefaultValue = "NA"
            Me.columnAcEInvoiceDocumentTypeID.MaxLength = 20
            Me.columnAcEInvoiceDocumentFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentFlowID.Caption = "E-Invoice Document Flow ID"
            Me.columnAcEInvoiceDocumentFlowID.DefaultValue = "Open"
            Me.columnAcEInvoiceDocumentFlowID.MaxLength = 100
            ' This column has the N default and the one-character limit like IsEnableAutoSubmit,
            ' but no caption is set.
            Me.columnIsEnableUserLevelSetting.AllowDBNull = false
            Me.columnIsEnableUserLevelSetting.DefaultValue = "N"
            Me.columnIsEnableUserLevelSetting.MaxLength = 1
            ' The audit columns keep the default AllowDBNull of True, so rows may be added with
            ' them empty.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required but has neither a caption nor a default.
            Me.columnStamp.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeDesc.Caption = "E-Invoice Document Type Description"
            Me.columnAcEInvoiceDocumentTypeDesc.MaxLength = 100
            Me.columnAcEInvoiceDocumentFlowDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentFlowDesc.Caption = "E-Invoice Document Flow Description"
            Me.columnAcEInvoiceDocumentFlowDesc.MaxLength = 100
            Me.columnAcEInvoiceDocumentOverallFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentOverallFlowID.Caption = "E-Invoice Document Overall Flow ID"
            Me.columnAcEInvoiceDocumentOverallFlowID.MaxLength = 100
            Me.columnAcEInvoiceDocumentOverallFlowDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentOverallFlowDesc.Caption = "E-Invoice Document Overall Flow Description"
            Me.columnAcEInvoiceDocumentOverallFlowDesc.MaxLength = 100
            ' These extended properties record the names of the row, event-argument, handler and
            ' table types tied to this table.
            Me.ExtendedProperties.Add("Generator_RowClassName", "AcShelfTypeRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "AcShelfTypeRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "AcShelfTypeRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "AcShelfTypeDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableAcShelfType")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AcEInvoiceDocumentSetting")
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with the column defaults applied. It is not in Rows until
        ''' AddAcShelfTypeRow is called with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcShelfTypeRow() As AcShelfTypeRow
            Return CType(Me.NewRow,AcShelfTypeRow)
        End Function
        
        ''' <summary>
        ''' The base calls this for each new row, which is why every row in the table is an
        ''' AcShelfTypeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShelfTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use when it creates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShelfTypeRow)
        End Function
        
        ''' <summary>
        ''' Each of the four row overrides runs the base handler first, then raises the typed event
        ''' only when a handler is attached, wrapping the row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' AcShelfTypeRowChangedEvent is the delegate field Visual Basic creates for the event;
            ' checking it skips building the argument object when nobody listens.
            If (Not (Me.AcShelfTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShelfTypeRowChanged(Me, New AcShelfTypeRowChangeEvent(CType(e.Row,AcShelfTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before an add or edit is committed, so handlers see the row before the change takes
        ''' effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShelfTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShelfTypeRowChanging(Me, New AcShelfTypeRowChangeEvent(CType(e.Row,AcShelfTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked deleted; its current values are no longer readable at
        ''' that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShelfTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShelfTypeRowDeleted(Me, New AcShelfTypeRowChangeEvent(CType(e.Row,AcShelfTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row is marked deleted, while its values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShelfTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShelfTypeRowDeleting(Me, New AcShelfTypeRowChangeEvent(CType(e.Row,AcShelfTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and drops it at once, leaving no Deleted row behind. The
        ''' row's own Delete, by contrast, keeps it until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcShelfTypeRow(ByVal row As AcShelfTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. The returned type allows any number of XML Schema
        ''' elements followed by one DiffGram element, and fixes the namespace and tableTypeName
        ''' attributes. The full dataset schema is added to xs with the same duplicate check as
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25290AcEInvoiceDocumentSettingDM = New ims25290AcEInvoiceDocumentSettingDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard, for the XML Schema namespace, may occur zero or unbounded times
            ' and holds an inline schema.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates an element only where xs has a declaration for it and
            ' accepts it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard, for the DiffGram namespace, must occur exactly once, since
            ' MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means the attribute, when present, must carry exactly the dataset's
            ' namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' tableTypeName is fixed to the class name AcShelfTypeDataTable.
            attribute2.FixedValue = "AcShelfTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Candidates in xs are compared byte by byte with dsSchema, exactly as in
            ' GetTypedDataSetSchema, before anything is added.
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
                            ' Reaching the end of s1 returns type without adding dsSchema again.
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
            ' Added only when xs had no schema for this namespace or the comparison loop finished
            ' without returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcShelfTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, cached at construction so each property reaches its column object
        ''' without a name lookup.
        ''' </summary>
        Private tableAcShelfType As AcShelfTypeDataTable
        
        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. MyBase.New has already set
        ''' Me.Table, so the cast yields the owner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcShelfType = CType(Me.Table,AcShelfTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' The properties for required columns read with a plain CType. A cell that still holds
        ''' DBNull, such as the ID of a fresh row not yet assigned, raises InvalidCastException here
        ''' rather than the StrongTypingException the optional columns use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentSettingID() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentSettingIDColumn),String)
            End Get
            Set
                ' Assigning through the indexer applies the column rules, including the
                ' 40-character limit and, for rows already in the table, the unique key.
                Me(Me.tableAcShelfType.AcEInvoiceDocumentSettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentSettingDesc() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentSettingDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentSettingDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTypeID() As String
            Get
                Return CType(Me(Me.tableAcShelfType.DocumentTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsActive holds a one-character string; this code reads and writes it as text and checks
        ''' no particular letter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcShelfType.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' New rows start with N here unless the caller assigns another value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableAutoReadyToSubmit() As String
            Get
                Return CType(Me(Me.tableAcShelfType.IsEnableAutoReadyToSubmitColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.IsEnableAutoReadyToSubmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableAutoSubmit() As String
            Get
                Return CType(Me(Me.tableAcShelfType.IsEnableAutoSubmitColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.IsEnableAutoSubmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeID() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableUserLevelSetting() As String
            Get
                Return CType(Me(Me.tableAcShelfType.IsEnableUserLevelSettingColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.IsEnableUserLevelSettingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For the optional columns, the getter turns the InvalidCastException raised by a DBNull
        ''' cell into a StrongTypingException that names the column and table. Calling
        ''' IsCreateByNull first avoids it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShelfType.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcEInvoiceDocumentSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShelfType.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell cannot convert to Date, so reading an unset CreateDate raises the
        ''' StrongTypingException; check IsCreateDateNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShelfType.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcEInvoiceDocumentSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShelfType.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShelfType.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcEInvoiceDocumentSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShelfType.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as CreateDate: an unset EditDate raises StrongTypingException, so test
        ''' IsEditDateNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShelfType.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcEInvoiceDocumentSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShelfType.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is a required Integer; on a row where it was never set, the plain CType raises
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcShelfType.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShelfType.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeDesc() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowDesc() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentFlowDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentFlowDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowID() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentOverallFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentOverallFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowDesc() As String
            Get
                Return CType(Me(Me.tableAcShelfType.AcEInvoiceDocumentOverallFlowDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShelfType.AcEInvoiceDocumentOverallFlowDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null helpers exist only for the four optional audit columns; each tests the cell with
        ''' IsNull on the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcShelfType.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, after which the CreateBy getter raises StrongTypingException until a
        ''' value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcShelfType.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcShelfType.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcShelfType.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcShelfType.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Clears EditBy to DBNull; the column allows it because AllowDBNull was left True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcShelfType.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcShelfType.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcShelfType.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcShelfTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are fixed at construction and exposed read-only afterwards.
        ''' </summary>
        Private eventRow As AcShelfTypeRow
        
        ''' <summary>
        ''' The DataRowAction the table reported, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's row-event overrides from the base event's row, cast to
        ''' AcShelfTypeRow, and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcShelfTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcShelfTypeRow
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

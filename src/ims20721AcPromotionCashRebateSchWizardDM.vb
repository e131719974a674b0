' Holds three typed tables for a cash rebate schedule in memory: the SchPromoM table keyed by its
' own ID, a day table of start and end times, and a range table of bill amounts with a discount
' type and value. The day and range rows repeat the SchPromoM ID and a plan ID as plain required
' strings, and no DataRelation or foreign key ties the three tables together. Each table's
' InitClass adds its columns in a fixed order, and the positional Add overloads fill rows in that
' same order. The dataset and each table keep cached references to their tables and columns, and
' InitVars refreshes them by name after deserialization, an XML read, Clone or a table removal.
' Each row class reaches its columns through the table it was created by. So the column fields
' must be bound before any row property is read or written.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20721AcPromotionCashRebateSchWizardDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims20721AcPromotionCashRebateSchWizardDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the day table. InitClass sets it when the tables are first built, and
    ''' InitVars sets it again after every path that can replace tables. Between those points it can
    ''' disagree with Tables, so code that swaps a table in Tables directly must call InitVars
    ''' before using the property.
    ''' </summary>
    Private tableAcPromotionCashRebatePlanSchPromoDay As AcPromotionCashRebatePlanSchPromoDayDataTable
    
    ''' <summary>
    ''' Cached reference to the SchPromoM table, kept in step with Tables in the same way as the day
    ''' field. It is Nothing when the table has been removed, or when an incoming schema held no
    ''' table of this name.
    ''' </summary>
    Private tableAcPromotionCashRebatePlanSchPromoM As AcPromotionCashRebatePlanSchPromoMDataTable
    
    ''' <summary>
    ''' Cached reference to the range table. The three fields are independent of each other. One can
    ''' be Nothing while the other two are set, for example after only the range table is removed
    ''' from Tables.
    ''' </summary>
    Private tableAcPromotionCashRebatePlanSchPromoRange As AcPromotionCashRebatePlanSchPromoRangeDataTable
    
    ''' <summary>
    ''' Initialized to IncludeSchema, so a new instance serializes its schema along with its data
    ''' unless told otherwise.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset whose three tables, columns and keys are already defined, with no
    ''' rows in them. Ordinary callers use this constructor, and so does every schema provider
    ''' below, each of which creates a throwaway instance only to read its namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the setup, so the tables and constraints InitClass adds
        ' are finished together as one initialization.
        Me.BeginInit
        Me.InitClass
        ' Attached after InitClass has added the three tables. Only later removals of a table or
        ' relation reach InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' After EndInit the instance is ready for rows. EnforceConstraints is already on from
        ' InitClass, so the first row added is checked against the keys and the required columns.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from a SerializationInfo, taking one of three paths. Binary data is
    ''' restored by the base. XML with an included schema rebuilds the typed tables from a separate
    ''' schema copy. XML without a schema reads the schema string directly into this instance. All
    ''' three paths end with the schema-change handlers attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base constructor not to build the schema itself from the XML form, which
        ' leaves that work to the branches below.
        MyBase.New(info, context, false)
        ' In the binary format the base constructor has already restored the tables, columns and
        ' rows. Each typed table also bound its own column fields in its serialization
        ' constructor. Only the dataset's three table fields still need setting, so InitVars gets
        ' False and skips the per-table pass.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' The handlers are attached here as well because this branch returns before the attach
            ' at the end of the constructor. Without this, removing a table from a binary-restored
            ' instance would leave its field pointing at the removed table.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning skips the schema read and GetSerializationData below. Those steps serve
            ' only the XML forms.
            Return
        End If
        ' In both serialization modes the schema travels as a string stored under the "XmlSchema"
        ' key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' When the schema is included, a plain DataSet reads it first. Each typed table is then
        ' created from the untyped table of the same name. A table missing from the schema is
        ' skipped, and its property then returns Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A separate DataSet receives the schema, so its untyped tables can be inspected by
            ' name before any typed table is added to this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Only a schema string is read here, so ds ends up with empty tables, their columns
            ' and keys, and the dataset-level settings.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcPromotionCashRebatePlanSchPromoDay")) Is Nothing) Then
                ' Building a typed table from the untyped one copies only table-level settings,
                ' not columns; the columns arrive through the Merge below. The typed table must
                ' already be in Tables when the Merge runs. The Merge then fills it instead of
                ' adding a plain table of the same name.
                MyBase.Tables.Add(New AcPromotionCashRebatePlanSchPromoDayDataTable(ds.Tables("AcPromotionCashRebatePlanSchPromoDay")))
            End If
            ' The same step for the SchPromoM table. If the schema lacks it, that property stays
            ' Nothing, while the day and range tables can still be present.
            If (Not (ds.Tables("AcPromotionCashRebatePlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionCashRebatePlanSchPromoMDataTable(ds.Tables("AcPromotionCashRebatePlanSchPromoM")))
            End If
            ' The same step for the range table. The three checks are independent, so any subset
            ' of the tables can come back.
            If (Not (ds.Tables("AcPromotionCashRebatePlanSchPromoRange")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionCashRebatePlanSchPromoRangeDataTable(ds.Tables("AcPromotionCashRebatePlanSchPromoRange")))
            End If
            ' The dataset-level settings are taken from the schema copy. A dataset serialized
            ' under another name, namespace or locale keeps those values after the round trip.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale drives culture-aware string comparison and sorting in every table that
            ' inherits it from the dataset.
            Me.Locale = ds.Locale
            ' CaseSensitive governs string comparisons in keys, Find and Select. With it False,
            ' the IDs 'ab' and 'AB' count as the same value, so adding the second breaks the
            ' primary key.
            Me.CaseSensitive = ds.CaseSensitive
            ' This is copied before the Merge. When the source had constraints turned off, they
            ' stay off here after the Merge as well.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The source DataSet holds only a schema. MissingSchemaAction.Add lets the Merge
            ' create every column and key of that schema on the empty typed tables, and it brings
            ' no rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must run after the Merge. Before it the columns do not exist, and every column
            ' field would be bound to Nothing.
            Me.InitVars
        Else
            ' When no schema is included, the stored schema string is read straight into this
            ' instance instead of into a separate DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded last, once the tables and columns it fills exist.
        Me.GetSerializationData(info, context)
        ' The handler is attached after the tables are in place. It acts only on removals, so the
        ' adds above would not trigger it anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached day table without looking it up. It is Nothing after the table is
    ''' removed, or when a deserialized schema had no table of this name. It does not follow a new
    ''' table added later under the same name until InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionCashRebatePlanSchPromoDay() As AcPromotionCashRebatePlanSchPromoDayDataTable
        Get
            Return Me.tableAcPromotionCashRebatePlanSchPromoDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionCashRebatePlanSchPromoM() As AcPromotionCashRebatePlanSchPromoMDataTable
        Get
            ' Returns the cached SchPromoM table. Its rows carry the ID that day and range rows
            ' repeat in their own column, and matching them up is left to callers, for example
            ' with Select on the child tables.
            Return Me.tableAcPromotionCashRebatePlanSchPromoM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionCashRebatePlanSchPromoRange() As AcPromotionCashRebatePlanSchPromoRangeDataTable
        Get
            ' Returns the cached range table, or Nothing under the same conditions as the other
            ' two table properties.
            Return Me.tableAcPromotionCashRebatePlanSchPromoRange
        End Get
    End Property
    
    ''' <summary>
    ''' The default is IncludeSchema. Choosing ExcludeSchema makes the serialization constructor and
    ''' ReadXmlSerializable take their other branch, which reads into the existing typed shape.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns the mode last stored. That is IncludeSchema unless a caller or Clone has set
            ' something else.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The value is stored without any check. With ExcludeSchema the stream carries rows
            ' but no table definitions, so the receiving side relies on the typed tables this
            ' class builds itself.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' This returns the same collection as the base. It is redeclared only to hide it from
    ''' design-time serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows, not Overrides, so code that holds the object as a plain DataSet reaches the
            ' base property instead. Both return the same collection.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Returns the base collection unchanged. InitClass adds no relations, so it stays
            ' empty unless a caller adds one. Removing a relation still raises SchemaChanged,
            ' which rebinds the three table fields.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' This builds the same three tables as the public constructor, for the base class to call
        ' when it needs the typed shape without reading a schema.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates a new instance of this type and copies tables, columns, keys and
        ' settings, but no rows. Use Copy when the rows are needed too.
        Dim cln As ims20721AcPromotionCashRebateSchWizardDM = CType(MyBase.Clone,ims20721AcPromotionCashRebateSchWizardDM)
        ' The clone's fields may still point at tables it does not hold. InitVars re-reads them by
        ' name and rebinds each table's column fields.
        cln.InitVars
        ' The mode is kept in this class's own field, so it is copied explicitly; the clone then
        ' serializes the same way as the source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The returned clone has its fields bound and the same serialization mode. It shares no
        ' tables or rows with the source.
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The constructor rebuilds tables and relations, so design-time serialization skips them.
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables. InitClass defines no relations,
    ''' so there are none to persist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this dataset from XML when it is deserialized through IXmlSerializable. The mode found
    ''' in the incoming XML picks the branch, not the SchemaSerializationMode value of this
    ''' instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode inspects the incoming XML. A sender that excluded the
        ' schema sends rows only, and then the else branch reads them into the typed tables this
        ' instance already has.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every table first. Otherwise the typed tables rebuilt from the
            ' incoming XML would clash with the existing tables of the same names.
            Me.Reset
            ' A plain DataSet is used, so the incoming tables arrive untyped and can be wrapped by
            ' name, the same way as in the serialization constructor.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' This reads schema and data together into a separate DataSet. The rows reach this
            ' instance only through the Merge below.
            ds.ReadXml(reader)
            ' Each typed table starts empty, taking only table-level settings from the untyped
            ' one. A table absent from the XML is not recreated, and its property is Nothing once
            ' InitVars has run.
            If (Not (ds.Tables("AcPromotionCashRebatePlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionCashRebatePlanSchPromoDayDataTable(ds.Tables("AcPromotionCashRebatePlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionCashRebatePlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionCashRebatePlanSchPromoMDataTable(ds.Tables("AcPromotionCashRebatePlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionCashRebatePlanSchPromoRange")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionCashRebatePlanSchPromoRangeDataTable(ds.Tables("AcPromotionCashRebatePlanSchPromoRange")))
            End If
            ' The dataset-level settings follow the incoming XML instead of the values InitClass
            ' set before Reset cleared everything.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' This is copied before the Merge, so incoming rows are checked against keys and
            ' required columns only when the source had constraints turned on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here the source holds rows as well as schema. The Merge therefore brings columns,
            ' keys and data into the typed tables that were just added.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars binds the table fields, and each table's column fields, to the objects the
            ' Merge created. Until then, any row property would read through a column field that
            ' is Nothing.
            Me.InitVars
        Else
            ' Without a schema in the stream, the XML is read into the typed tables already built.
            ' The fields are then rebound in case the read replaced any table.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is serialized into memory and parsed back, so callers receive an XmlSchema
        ' object rather than text.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8 and leave out the encoding
        ' declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Without rewinding, the reader would start at
        ' the end and find no schema to read.
        stream.Position = 0
        ' With a Nothing validation handler, XmlSchema.Read throws on the first schema error
        ' instead of reporting it to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Rebinds the table fields and the column fields of each table that is present. Every caller
    ''' uses this form except binary deserialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Reads each table field by name and, when initTable is True, rebinds that table's own column
    ''' fields right after it. The three names must match the TableName each table constructor sets,
    ''' or the fields become Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table gives Nothing. A table present under this name but not of the typed
        ' class makes the cast throw InvalidCastException.
        Me.tableAcPromotionCashRebatePlanSchPromoDay = CType(MyBase.Tables("AcPromotionCashRebatePlanSchPromoDay"),AcPromotionCashRebatePlanSchPromoDayDataTable)
        ' Only the binary deserialization path passes False, because there the tables have already
        ' bound their own column fields.
        If (initTable = true) Then
            ' A missing table is skipped, so InitVars does not fail just because one of the three
            ' tables is absent.
            If (Not (Me.tableAcPromotionCashRebatePlanSchPromoDay) Is Nothing) Then
                Me.tableAcPromotionCashRebatePlanSchPromoDay.InitVars
            End If
        End If
        ' The same lookup for the SchPromoM table. If the day cast above threw, this line never
        ' runs, and this field keeps whatever it held before the call.
        Me.tableAcPromotionCashRebatePlanSchPromoM = CType(MyBase.Tables("AcPromotionCashRebatePlanSchPromoM"),AcPromotionCashRebatePlanSchPromoMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionCashRebatePlanSchPromoM) Is Nothing) Then
                Me.tableAcPromotionCashRebatePlanSchPromoM.InitVars
            End If
        End If
        ' The range table is read last. An exception from either earlier cast leaves this field
        ' unchanged.
        Me.tableAcPromotionCashRebatePlanSchPromoRange = CType(MyBase.Tables("AcPromotionCashRebatePlanSchPromoRange"),AcPromotionCashRebatePlanSchPromoRangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionCashRebatePlanSchPromoRange) Is Nothing) Then
                Me.tableAcPromotionCashRebatePlanSchPromoRange.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the dataset: its name, prefix, constraint checking, serialization mode and the three
    ''' empty typed tables. It runs once, from the public constructor or from
    ''' InitializeDerivedDataSet. A second run on the same instance would fail, because Tables
    ''' rejects a duplicate table name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The dataset name here also becomes the root element name when the data is written as
        ' XML.
        Me.DataSetName = "ims20721AcPromotionCashRebateSchWizardDM"
        Me.Prefix = ""
        ' Keys and required columns are enforced, so a duplicate ID or a missing required value is
        ' rejected when a row is added or edited.
        Me.EnforceConstraints = true
        ' This goes through the property, so the field and the value reported to serializers
        ' agree. A caller can change it afterwards.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' No DataRelation joins the three tables. The header ID in the day and range tables is a
        ' plain column, so removing a header row leaves its day and range rows in place. Nothing
        ' here checks that a child row's header exists.
        Me.tableAcPromotionCashRebatePlanSchPromoDay = New AcPromotionCashRebatePlanSchPromoDayDataTable()
        ' The tables are added in the order day, SchPromoM, range. On a freshly built instance,
        ' Tables(0) is the day table, Tables(1) the SchPromoM table and Tables(2) the range table.
        MyBase.Tables.Add(Me.tableAcPromotionCashRebatePlanSchPromoDay)
        Me.tableAcPromotionCashRebatePlanSchPromoM = New AcPromotionCashRebatePlanSchPromoMDataTable()
        ' Added second, so this table sits at index 1 until a table is removed or inserted.
        MyBase.Tables.Add(Me.tableAcPromotionCashRebatePlanSchPromoM)
        Me.tableAcPromotionCashRebatePlanSchPromoRange = New AcPromotionCashRebatePlanSchPromoRangeDataTable()
        ' Added last, at index 2. InitVars finds the tables by name, not by these positions.
        MyBase.Tables.Add(Me.tableAcPromotionCashRebatePlanSchPromoRange)
    End Sub
    
    ''' <summary>
    ''' The constructor creates this table, so design-time serialization does not persist the
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionCashRebatePlanSchPromoDay() As Boolean
        ' The design-time serializer picks up private methods named ShouldSerialize followed by a
        ' property name. Returning False keeps this table property out of designer serialization.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionCashRebatePlanSchPromoM() As Boolean
        ' The same convention for the SchPromoM table property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionCashRebatePlanSchPromoRange() As Boolean
        ' The same convention for the range table property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. A removed table would otherwise stay referenced by its field,
        ' so InitVars re-reads all three by name, and the property of a removed table then returns
        ' Nothing. Adds are ignored, so a table added later under one of these names is not picked
        ' up until something calls InitVars.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The parameterless InitVars also rebinds the column fields of the tables that remain.
            ' It re-reads the same columns for them.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' This is the schema provider named on the class attribute. It describes the dataset as a
    ''' sequence holding any element from the dataset's namespace, and adds the full dataset schema
    ''' to the set only when an identical one is not already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance is built on every call, only to produce its namespace and schema.
        Dim ds As ims20721AcPromotionCashRebateSchWizardDM = New ims20721AcPromotionCashRebateSchWizardDM()
        ' The type that describes the dataset is a single sequence with one wildcard, so any
        ' element of the dataset's namespace validates against it. The detailed shape of the
        ' tables lives in the full schema added to the set.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard is limited to the namespace of the throwaway instance, which is the
        ' namespace InitClass leaves in place.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The full dataset schema comes from the same instance. GetSchemaSerializable writes it
        ' out and parses it back.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when the set already holds a schema for this target
        ' namespace. Otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two memory buffers are used. s1 holds this dataset's schema and is written once. s2
            ' is reused for each schema already in the set under the same namespace.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Written once before the loop. It is then rewound for every comparison that
                ' reaches the byte scan.
                dsSchema.Write(s1)
                ' Only schemas that share the target namespace are candidates. A match with any
                ' one of them ends the search.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' One buffer is reused for every candidate, so it is truncated before each
                    ' write. Otherwise old bytes would remain past the new content.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot be identical, so the byte scan is
                    ' skipped for them.
                    If (s1.Length = s2.Length) Then
                        ' Both buffers are rewound, because the writes left each at its end.
                        ' Example: both hold 5000 bytes and differ at byte 1200. The scan reads
                        ' that byte and stops with s1.Position at 1201, not 5000, so the next
                        ' candidate is tried.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the first differing byte. Ending with s1 at its end
                        ' means every byte matched.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' An identical schema is already registered. Returning here keeps a
                            ' duplicate out of the set.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' This runs on the early Return as well, so both buffers are closed on every path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when no registered schema matches byte for byte. That includes the case
        ' where a different schema with the same target namespace is present; that one stays, and
        ' this one is added beside it.
        xs.Add(dsSchema)
        ' Both exits return the same type object. The only difference is whether the schema was
        ' added to the set.
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for the day table's four typed row events. The sender is the table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionCashRebatePlanSchPromoDayRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionCashRebatePlanSchPromoDayRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the header table's typed row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionCashRebatePlanSchPromoMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionCashRebatePlanSchPromoMRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the range table's typed row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionCashRebatePlanSchPromoRangeRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionCashRebatePlanSchPromoRangeRowChangeEvent)
    
    ''' <summary>
    ''' Typed table for day rows: twelve columns, a string primary key and four typed row events.
    ''' Rows are created only through NewRowFromBuilder, so every row in it is the typed day row
    ''' class, and the casts in Item, Find and the event overrides rely on that.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcPromotionCashRebatePlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionCashRebatePlanSchPromoDayRow)
        
        ''' <summary>
        ''' InitClass fills the column fields when the table is built from scratch, and InitVars
        ''' fills them in every other case. The Column properties and the row class read them
        ''' directly.
        ''' </summary>
        Private columnAcPromotionCashRebatePlanSchPromoDayID As Global.System.Data.DataColumn
        
        Private columnAcPromotionCashRebatePlanID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The SchPromoM ID copied into each day row. It is an ordinary required string column, and
        ''' no constraint ties it to a SchPromoM row.
        ''' </summary>
        Private columnAcPromotionCashRebatePlanSchPromoMID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A required flag of at most one character. The table stores whatever character it is
        ''' given.
        ''' </summary>
        Private columnIsPromoDay As Global.System.Data.DataColumn
        
        Private columnPromoDayCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The start and end times are full Date values that include a date part. No column here
        ''' restricts them to a time of day.
        ''' </summary>
        Private columnPromoStartTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stamp is a required Integer with no default value, so every new row needs it set
        ''' explicitly before it is added.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table with its full column set and key. CreateInstance, and therefore the
        ''' base Clone, creates tables through this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name must match the one the dataset's InitVars looks up. A different name would
            ' leave the dataset's property Nothing after the next rebind.
            Me.TableName = "AcPromotionCashRebatePlanSchPromoDay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps an untyped table during an XML read. Only the name and table-level settings are
        ''' taken, so the table has no columns until a Merge adds them. The source table must belong
        ''' to a DataSet, because its settings are compared with that DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the table overrides its DataSet. Inherited values
            ' then keep following the DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied whether or not it differs from the DataSet's.
            Me.Prefix = table.Prefix
            ' The capacity hint travels with the table so a large read does not start from the
            ' default size.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized on its own or as part of a binary dataset. The base
        ''' restores the columns and rows, and InitVars then binds the fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoDayIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the bound ID column, which can be used in row access by column, Select
                ' expressions or sort strings. It is Nothing if InitVars found no column of that
                ' name.
                Return Me.columnAcPromotionCashRebatePlanSchPromoDayID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                ' The column to filter on when gathering the day rows that belong to one SchPromoM
                ' row, for example with Select on this column's name.
                Return Me.columnAcPromotionCashRebatePlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPromoDayColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the IsPromoDay column. Its values are strings, so filters compare
                ' characters, not Booleans.
                Return Me.columnIsPromoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoDayCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoDayCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoStartTimeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the start time column. Sorting a DataView by this column's name orders
                ' the day rows by start time, date part included.
                Return Me.columnPromoStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoEndTime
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
                ' Returns the Stamp column for code that reads or compares it through the column
                ' object instead of the row property.
                Return Me.columnStamp
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted. A loaded row that is deleted
        ''' still counts until AcceptChanges removes it. A row deleted while still in the Added
        ''' state is removed at once.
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
        ''' Indexes Rows directly, so Deleted rows are included. Reading a current value from one of
        ''' them throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionCashRebatePlanSchPromoDayRow
            Get
                ' Throws when the index is outside 0 to Count - 1.
                Return CType(Me.Rows(index),AcPromotionCashRebatePlanSchPromoDayRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before an add, edit or commit is applied to a day row. An exception thrown by a
        ''' handler propagates out of the operation that raised the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoDayRowChanging As AcPromotionCashRebatePlanSchPromoDayRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the change is applied. Action tells which kind it was, such as Add for a
        ''' new row or Change for an edit.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoDayRowChanged As AcPromotionCashRebatePlanSchPromoDayRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by Delete before the row is marked. Rows.Remove behaves like Delete followed by
        ''' AcceptChanges, so RemoveAcPromotionCashRebatePlanSchPromoDayRow raises this event too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoDayRowDeleting As AcPromotionCashRebatePlanSchPromoDayRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the delete is applied, with Action set to Delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoDayRowDeleted As AcPromotionCashRebatePlanSchPromoDayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionCashRebatePlanSchPromoDayRow(ByVal row As AcPromotionCashRebatePlanSchPromoDayRow)
            ' The row must be detached and made by this table's NewRow. A duplicate ID or a DBNull
            ' in a required column makes the add throw.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Date parameters cannot carry DBNull, so this overload always fills CreateDate and
        ''' EditDate. To keep them null, fill a row from NewAcPromotionCashRebatePlanSchPromoDayRow,
        ''' call SetCreateDateNull or SetEditDateNull, then add it with the single-row overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionCashRebatePlanSchPromoDayRow( _
                    ByVal AcPromotionCashRebatePlanSchPromoDayID As String,  _
                    ByVal AcPromotionCashRebatePlanID As String,  _
                    ByVal AcPromotionCashRebatePlanSchPromoMID As String,  _
                    ByVal IsPromoDay As String,  _
                    ByVal PromoDayCode As String,  _
                    ByVal PromoStartTime As Date,  _
                    ByVal PromoEndTime As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcPromotionCashRebatePlanSchPromoDayRow
            ' NewRow goes through NewRowFromBuilder, so the row is the typed class. It is
            ' detached, and every cell holds DBNull, because no column has a default.
            Dim rowAcPromotionCashRebatePlanSchPromoDayRow As AcPromotionCashRebatePlanSchPromoDayRow = CType(Me.NewRow,AcPromotionCashRebatePlanSchPromoDayRow)
            ' Values are placed by position, not by name, so this order must match the order in
            ' which InitClass adds the columns. Index 0 is the day ID, 5 and 6 are the start and
            ' end times, and 11 is Stamp. If two entries of the same type are swapped, each value
            ' lands in the other's column and nothing raises an error.
            Dim columnValuesArray() As Object = New Object() {AcPromotionCashRebatePlanSchPromoDayID, AcPromotionCashRebatePlanID, AcPromotionCashRebatePlanSchPromoMID, IsPromoDay, PromoDayCode, PromoStartTime, PromoEndTime, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' ItemArray writes all twelve cells in one edit. A value that cannot be converted to
            ' its column's type throws before the row is added, and the table is left unchanged.
            rowAcPromotionCashRebatePlanSchPromoDayRow.ItemArray = columnValuesArray
            ' Rows.Add applies the key and required-column checks. A duplicate day ID throws
            ' ConstraintException, and the row is not added.
            Me.Rows.Add(rowAcPromotionCashRebatePlanSchPromoDayRow)
            ' The returned row is attached and stays in the Added state until AcceptChanges.
            Return rowAcPromotionCashRebatePlanSchPromoDayRow
        End Function
        
        ''' <summary>
        ''' Find follows the table's CaseSensitive setting. With it False, an ID of 'ab' also finds
        ''' a row stored as 'AB'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionCashRebatePlanSchPromoDayID(ByVal AcPromotionCashRebatePlanSchPromoDayID As String) As AcPromotionCashRebatePlanSchPromoDayRow
            ' Looks the ID up through the primary key set in InitClass and returns Nothing when no
            ' row has that ID.
            Return CType(Me.Rows.Find(New Object() {AcPromotionCashRebatePlanSchPromoDayID}),AcPromotionCashRebatePlanSchPromoDayRow)
        End Function
        
        ''' <summary>
        ''' Copies the structure only: columns, key and settings, with no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance. InitVars then binds the
            ' fields to the clone's own columns.
            Dim cln As AcPromotionCashRebatePlanSchPromoDayDataTable = CType(MyBase.Clone,AcPromotionCashRebatePlanSchPromoDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class makes the base Clone and Copy produce this type, not a
            ' plain DataTable.
            Return New AcPromotionCashRebatePlanSchPromoDayDataTable()
        End Function
        
        ''' <summary>
        ''' Columns are looked up by name. A missing column leaves its field, and the matching
        ''' Column property, Nothing, and any row property that reads it then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name in the table's current Columns. This is what
            ' keeps the Column properties valid after a Merge, Clone or deserialization has
            ' created new column objects.
            Me.columnAcPromotionCashRebatePlanSchPromoDayID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoDayID")
            Me.columnAcPromotionCashRebatePlanID = MyBase.Columns("AcPromotionCashRebatePlanID")
            Me.columnAcPromotionCashRebatePlanSchPromoMID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoMID")
            Me.columnIsPromoDay = MyBase.Columns("IsPromoDay")
            Me.columnPromoDayCode = MyBase.Columns("PromoDayCode")
            Me.columnPromoStartTime = MyBase.Columns("PromoStartTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            ' Stamp is rebound last. A missing Stamp column leaves only this field Nothing, while
            ' the earlier fields are still set.
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        ''' <summary>
        ''' Defines the columns, their types, the primary key and the rules for each column. It is
        ''' called once, from the parameterless constructor. A second call on the same table would
        ''' fail on the duplicate column names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these adds sets the positions that the
            ' AddAcPromotionCashRebatePlanSchPromoDayRow overload fills through ItemArray.
            Me.columnAcPromotionCashRebatePlanSchPromoDayID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanSchPromoDayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The first column added is the key column, at index 0. That is the position the
            ' positional Add overload fills with the day ID.
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanSchPromoDayID)
            Me.columnAcPromotionCashRebatePlanID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanID)
            Me.columnAcPromotionCashRebatePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanSchPromoMID)
            Me.columnIsPromoDay = New Global.System.Data.DataColumn("IsPromoDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPromoDay)
            Me.columnPromoDayCode = New Global.System.Data.DataColumn("PromoDayCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoDayCode)
            Me.columnPromoStartTime = New Global.System.Data.DataColumn("PromoStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoStartTime)
            Me.columnPromoEndTime = New Global.System.Data.DataColumn("PromoEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoEndTime)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is the only Integer column in the table, and it sits at the last position,
            ' index 11.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            ' Passing True makes this constraint the PrimaryKey, which
            ' FindByAcPromotionCashRebatePlanSchPromoDayID needs. Adding a second row with the
            ' same ID throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionCashRebatePlanSchPromoDay", New Global.System.Data.DataColumn() {Me.columnAcPromotionCashRebatePlanSchPromoDayID}, true))
            ' The ID column cannot hold DBNull. Adding a row that lacks an ID throws
            ' NoNullAllowedException.
            Me.columnAcPromotionCashRebatePlanSchPromoDayID.AllowDBNull = false
            ' The key above and this flag both require distinct IDs, so a second row with the same
            ' ID is rejected.
            Me.columnAcPromotionCashRebatePlanSchPromoDayID.Unique = true
            ' All three ID columns allow up to 40 characters, and a longer string is rejected when
            ' assigned.
            Me.columnAcPromotionCashRebatePlanSchPromoDayID.MaxLength = 40
            ' The plan ID is required on every day row, but nothing here checks it against any
            ' other table.
            Me.columnAcPromotionCashRebatePlanID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanID.MaxLength = 40
            ' The SchPromoM ID is required, yet no foreign key checks that a matching SchPromoM
            ' row exists. A day row can therefore reference an ID that is missing from the
            ' SchPromoM table.
            Me.columnAcPromotionCashRebatePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanSchPromoMID.MaxLength = 40
            Me.columnIsPromoDay.AllowDBNull = false
            ' The flag holds one character at most. The meaning of its values is not set in this
            ' table.
            Me.columnIsPromoDay.MaxLength = 1
            ' PromoDayCode is required. Nothing here restricts which codes are allowed.
            Me.columnPromoDayCode.AllowDBNull = false
            ' The day code allows up to 10 characters and is required.
            Me.columnPromoDayCode.MaxLength = 10
            ' Both times are full Date values and both are required. Nothing here enforces that
            ' the start comes before the end or that windows for one header do not overlap.
            Me.columnPromoStartTime.AllowDBNull = false
            Me.columnPromoEndTime.AllowDBNull = false
            ' CreateBy, CreateDate, EditBy and EditDate are never marked non-null, so they may
            ' stay DBNull. Their property getters throw when they do.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required, so it must be set before the row is added.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with every cell DBNull. The row joins the table only
        ''' through AddAcPromotionCashRebatePlanSchPromoDayRow, so discarding it leaves the table
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionCashRebatePlanSchPromoDayRow() As AcPromotionCashRebatePlanSchPromoDayRow
            Return CType(Me.NewRow,AcPromotionCashRebatePlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow return the typed row class for every row. The casts in Item and in
            ' the row events rely on that.
            Return New AcPromotionCashRebatePlanSchPromoDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the typed base which row class this table holds.
            Return GetType(AcPromotionCashRebatePlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged first, so untyped handlers run before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' Wraps the untyped event's row and action. The cast holds because NewRowFromBuilder
            ' makes every row of this table the typed class.
            RaiseEvent AcPromotionCashRebatePlanSchPromoDayRowChanged(Me, New AcPromotionCashRebatePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoDayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied. The untyped handlers run first, then the typed
            ' event.
            MyBase.OnRowChanging(e)
            ' Example: setting PromoDayCode on an attached row outside BeginEdit raises this event
            ' with Action Change, then the Changed event with the same action.
            RaiseEvent AcPromotionCashRebatePlanSchPromoDayRowChanging(Me, New AcPromotionCashRebatePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoDayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already marked deleted at this point. Reading its current values in a
            ' handler throws DeletedRowInaccessibleException unless the Original version is asked
            ' for.
            MyBase.OnRowDeleted(e)
            RaiseEvent AcPromotionCashRebatePlanSchPromoDayRowDeleted(Me, New AcPromotionCashRebatePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoDayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row still holds its values here, so handlers can read them before the delete is
            ' applied.
            MyBase.OnRowDeleting(e)
            ' Handlers of the typed Deleting event run after the untyped RowDeleting handlers,
            ' following the same order as the other overrides.
            RaiseEvent AcPromotionCashRebatePlanSchPromoDayRowDeleting(Me, New AcPromotionCashRebatePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoDayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionCashRebatePlanSchPromoDayRow(ByVal row As AcPromotionCashRebatePlanSchPromoDayRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no deleted-row
            ' change remains to be sent back. Call the row's Delete to keep that change.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' This is the schema provider used when this table is serialized on its own. Its type is
        ''' an optional inline schema followed by a required diffgram that carries the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type describes only the outer shape. The row columns themselves are
            ' described by the dataset schema added to xs below.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built on every call only to read its namespace and full schema.
            ' None of its tables or rows are used.
            Dim ds As ims20721AcPromotionCashRebateSchWizardDM = New ims20721AcPromotionCashRebateSchWizardDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The sequence allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may be present or absent. Setting MaxOccurs to Decimal.MaxValue is how
            ' the schema object model expresses unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content when a matching schema is available and
            ' skips the validation otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram namespace is the XML format DataSet uses to carry rows together with
            ' their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element must follow the optional schema; it carries the rows
            ' with their change state.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The 'namespace' attribute is fixed to the dataset's namespace, so an instance
            ' document with a different value does not validate.
            attribute1.Name = "namespace"
            ' These two fixed attributes tie the type back to this dataset's namespace and, by
            ' name, to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal must equal the class name. Renaming the class without changing it
            ' leaves the schema naming a type that no longer exists.
            attribute2.FixedValue = "AcPromotionCashRebatePlanSchPromoDayDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This is the same byte-for-byte check as in the dataset provider. The shared dataset
            ' schema therefore enters the set once, even when several table types ask for it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once. Each candidate from the set is then
                    ' written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of equal length get the byte scan, which walks both
                        ' buffers from position 0.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The set already
                            ' holds this schema, so it is not added again.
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
            ' Reached when no candidate matched or the namespace was new to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcPromotionCashRebatePlanSchPromoMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionCashRebatePlanSchPromoMRow)
        
        ''' <summary>
        ''' Key column of the SchPromoM table. Day and range rows carry the same value in their own
        ''' column of this name.
        ''' </summary>
        Private columnAcPromotionCashRebatePlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnAcPromotionCashRebatePlanSchPromoMDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionCashRebatePlanID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The schedule's start and end dates as full Date values. This table has no separate time
        ''' columns, unlike the day table.
        ''' </summary>
        Private columnSchPromoStartDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEndDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A one-character discount type and a Decimal discount value. This class does not decide
        ''' how the two combine.
        ''' </summary>
        Private columnSchPromoDiscountType As Global.System.Data.DataColumn
        
        Private columnSchPromoDiscountValue As Global.System.Data.DataColumn
        
        Private columnSchPromoIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SchPromoCashRebateType is a required string of up to 20 characters, added after Stamp.
        ''' </summary>
        Private columnSchPromoCashRebateType As Global.System.Data.DataColumn
        
        Private columnAcDiscountCode As Global.System.Data.DataColumn
        
        Private columnAcPaymentCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The confirm and cancel groups each pair a required one-character flag with an optional
        ''' date and an optional user name.
        ''' </summary>
        Private columnSchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnSchConfirmDate As Global.System.Data.DataColumn
        
        Private columnSchConfirmBy As Global.System.Data.DataColumn
        
        Private columnSchIsCanceled As Global.System.Data.DataColumn
        
        Private columnSchCancelDate As Global.System.Data.DataColumn
        
        Private columnSchCancelBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only one-character flag in this table that may hold DBNull.
        ''' </summary>
        Private columnIsExcludePromoItem As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the SchPromoM table with twenty-three columns and its key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Must equal the name the dataset's InitVars looks up for this table.
            Me.TableName = "AcPromotionCashRebatePlanSchPromoM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps an untyped table read from XML. The dataset's Merge adds the columns later. As
        ''' with the day table, the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting equal to the source DataSet's is not copied, so this table inherits it
            ' from the dataset it joins.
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
            ' Binds the column fields to the columns the base constructor restored.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The key column object, which is also the column the primary key constraint is built on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanID
            End Get
        End Property
        
        ''' <summary>
        ''' Start date column. Sorting a DataView by this column's name orders the SchPromoM rows by
        ''' schedule start.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoDiscountType
            End Get
        End Property
        
        ''' <summary>
        ''' A Decimal column, so Select expressions compare it numerically. A filter for values
        ''' greater than 10 treats 9.5 as smaller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoDiscountValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoDiscountValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoIsAllDayEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoIsAllDayEvent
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
        Public ReadOnly Property SchPromoCashRebateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoCashRebateType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDiscountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDiscountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPaymentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPaymentCode
            End Get
        End Property
        
        ''' <summary>
        ''' Flag column for confirmation. Its date and user columns are separate and optional.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsConfirmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExcludePromoItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsExcludePromoItem
            End Get
        End Property
        
        ''' <summary>
        ''' Counts the rows in Rows, Deleted ones included, as in the day table.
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
        ''' Rows are indexed in the order they were added, from 0. An index of Count or more throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionCashRebatePlanSchPromoMRow
            Get
                Return CType(Me.Rows(index),AcPromotionCashRebatePlanSchPromoMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events fire for SchPromoM rows only. Day and range rows raise their own tables'
        ''' events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoMRowChanging As AcPromotionCashRebatePlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoMRowChanged As AcPromotionCashRebatePlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoMRowDeleting As AcPromotionCashRebatePlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoMRowDeleted As AcPromotionCashRebatePlanSchPromoMRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewAcPromotionCashRebatePlanSchPromoMRow. The add fails if the row
        ''' already belongs to a table, if its ID repeats, or if a required column such as
        ''' SchPromoCashRebateType still holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionCashRebatePlanSchPromoMRow(ByVal row As AcPromotionCashRebatePlanSchPromoMRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Every Date parameter is a non-nullable value, so this overload always writes a date into
        ''' SchConfirmDate and SchCancelDate. To leave those empty, build the row with
        ''' NewAcPromotionCashRebatePlanSchPromoMRow, set the required fields, call
        ''' SetSchConfirmDateNull or SetSchCancelDateNull, and add it with the single-row overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionCashRebatePlanSchPromoMRow( _
                    ByVal AcPromotionCashRebatePlanSchPromoMID As String,  _
                    ByVal AcPromotionCashRebatePlanSchPromoMDesc As String,  _
                    ByVal AcPromotionCashRebatePlanID As String,  _
                    ByVal SchPromoStartDate As Date,  _
                    ByVal SchPromoEndDate As Date,  _
                    ByVal SchPromoDiscountType As String,  _
                    ByVal SchPromoDiscountValue As Decimal,  _
                    ByVal SchPromoIsAllDayEvent As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal SchPromoCashRebateType As String,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal AcPaymentCode As String,  _
                    ByVal SchIsConfirmed As String,  _
                    ByVal SchConfirmDate As Date,  _
                    ByVal SchConfirmBy As String,  _
                    ByVal SchIsCanceled As String,  _
                    ByVal SchCancelDate As Date,  _
                    ByVal SchCancelBy As String,  _
                    ByVal IsExcludePromoItem As String) As AcPromotionCashRebatePlanSchPromoMRow
            ' NewRow supplies a detached typed row, and all twenty-three cells start as DBNull.
            Dim rowAcPromotionCashRebatePlanSchPromoMRow As AcPromotionCashRebatePlanSchPromoMRow = CType(Me.NewRow,AcPromotionCashRebatePlanSchPromoMRow)
            ' Values are placed by position and must follow the column order in InitClass exactly.
            ' There are 23 entries. Stamp sits at index 12, between EditDate and
            ' SchPromoCashRebateType, and the confirm and cancel dates sit at 17 and 20. If a
            ' column moves in InitClass but its entry here does not, every later value shifts one
            ' column.
            Dim columnValuesArray() As Object = New Object() {AcPromotionCashRebatePlanSchPromoMID, AcPromotionCashRebatePlanSchPromoMDesc, AcPromotionCashRebatePlanID, SchPromoStartDate, SchPromoEndDate, SchPromoDiscountType, SchPromoDiscountValue, SchPromoIsAllDayEvent, CreateBy, CreateDate, EditBy, EditDate, Stamp, SchPromoCashRebateType, AcDiscountCode, AcPaymentCode, SchIsConfirmed, SchConfirmDate, SchConfirmBy, SchIsCanceled, SchCancelDate, SchCancelBy, IsExcludePromoItem}
            ' ItemArray takes the twenty-three values by position. Each value is converted to its
            ' column's type as it is stored.
            rowAcPromotionCashRebatePlanSchPromoMRow.ItemArray = columnValuesArray
            ' The add checks the key and every required column. This overload fills every column,
            ' so a duplicate SchPromoM ID is the usual failure.
            Me.Rows.Add(rowAcPromotionCashRebatePlanSchPromoMRow)
            ' Returns the attached row, which stays in the Added state until AcceptChanges.
            Return rowAcPromotionCashRebatePlanSchPromoMRow
        End Function
        
        ''' <summary>
        ''' Find needs the primary key set in InitClass. A table built from XML without that key
        ''' would throw MissingPrimaryKeyException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionCashRebatePlanSchPromoMID(ByVal AcPromotionCashRebatePlanSchPromoMID As String) As AcPromotionCashRebatePlanSchPromoMRow
            ' Looks up through the header table's primary key and returns Nothing when the ID is
            ' absent.
            Return CType(Me.Rows.Find(New Object() {AcPromotionCashRebatePlanSchPromoMID}),AcPromotionCashRebatePlanSchPromoMRow)
        End Function
        
        ''' <summary>
        ''' Copies the structure only. InitVars rebinds the clone, so its Column properties point at
        ''' its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionCashRebatePlanSchPromoMDataTable = CType(MyBase.Clone,AcPromotionCashRebatePlanSchPromoMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class keeps Clone and Copy producing SchPromoM tables, not plain
            ' DataTables.
            Return New AcPromotionCashRebatePlanSchPromoMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A missing column leaves its field Nothing, and the row property that reads that
            ' field throws when it is used.
            Me.columnAcPromotionCashRebatePlanSchPromoMID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoMID")
            Me.columnAcPromotionCashRebatePlanSchPromoMDesc = MyBase.Columns("AcPromotionCashRebatePlanSchPromoMDesc")
            Me.columnAcPromotionCashRebatePlanID = MyBase.Columns("AcPromotionCashRebatePlanID")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoDiscountType = MyBase.Columns("SchPromoDiscountType")
            Me.columnSchPromoDiscountValue = MyBase.Columns("SchPromoDiscountValue")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnSchPromoCashRebateType = MyBase.Columns("SchPromoCashRebateType")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnAcPaymentCode = MyBase.Columns("AcPaymentCode")
            Me.columnSchIsConfirmed = MyBase.Columns("SchIsConfirmed")
            Me.columnSchConfirmDate = MyBase.Columns("SchConfirmDate")
            Me.columnSchConfirmBy = MyBase.Columns("SchConfirmBy")
            Me.columnSchIsCanceled = MyBase.Columns("SchIsCanceled")
            Me.columnSchCancelDate = MyBase.Columns("SchCancelDate")
            Me.columnSchCancelBy = MyBase.Columns("SchCancelBy")
            ' IsExcludePromoItem is rebound last, matching its last position in InitClass.
            Me.columnIsExcludePromoItem = MyBase.Columns("IsExcludePromoItem")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these adds sets the positions used by the 23-value
            ' AddAcPromotionCashRebatePlanSchPromoMRow overload.
            Me.columnAcPromotionCashRebatePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanSchPromoMID)
            Me.columnAcPromotionCashRebatePlanSchPromoMDesc = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanSchPromoMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanSchPromoMDesc)
            Me.columnAcPromotionCashRebatePlanID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanID)
            Me.columnSchPromoStartDate = New Global.System.Data.DataColumn("SchPromoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoStartDate)
            Me.columnSchPromoEndDate = New Global.System.Data.DataColumn("SchPromoEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEndDate)
            Me.columnSchPromoDiscountType = New Global.System.Data.DataColumn("SchPromoDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountType)
            ' SchPromoDiscountValue is the only Decimal column in this table, at index 6.
            Me.columnSchPromoDiscountValue = New Global.System.Data.DataColumn("SchPromoDiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountValue)
            Me.columnSchPromoIsAllDayEvent = New Global.System.Data.DataColumn("SchPromoIsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoIsAllDayEvent)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp sits at index 12, in the middle of the columns, not at the end as in the day
            ' and range tables.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            ' The columns after Stamp, at indexes 13 to 22, hold the rebate type, the discount and
            ' payment codes, the confirm and cancel fields and the exclude flag.
            Me.columnSchPromoCashRebateType = New Global.System.Data.DataColumn("SchPromoCashRebateType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoCashRebateType)
            Me.columnAcDiscountCode = New Global.System.Data.DataColumn("AcDiscountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountCode)
            Me.columnAcPaymentCode = New Global.System.Data.DataColumn("AcPaymentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPaymentCode)
            Me.columnSchIsConfirmed = New Global.System.Data.DataColumn("SchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsConfirmed)
            Me.columnSchConfirmDate = New Global.System.Data.DataColumn("SchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmDate)
            Me.columnSchConfirmBy = New Global.System.Data.DataColumn("SchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmBy)
            Me.columnSchIsCanceled = New Global.System.Data.DataColumn("SchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsCanceled)
            Me.columnSchCancelDate = New Global.System.Data.DataColumn("SchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelDate)
            Me.columnSchCancelBy = New Global.System.Data.DataColumn("SchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelBy)
            Me.columnIsExcludePromoItem = New Global.System.Data.DataColumn("IsExcludePromoItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExcludePromoItem)
            ' Passing True makes the header ID the PrimaryKey, which
            ' FindByAcPromotionCashRebatePlanSchPromoMID uses. A duplicate ID throws
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionCashRebatePlanSchPromoM", New Global.System.Data.DataColumn() {Me.columnAcPromotionCashRebatePlanSchPromoMID}, true))
            ' The SchPromoM ID is required. A row without one fails the add with
            ' NoNullAllowedException.
            Me.columnAcPromotionCashRebatePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanSchPromoMID.Unique = true
            Me.columnAcPromotionCashRebatePlanSchPromoMID.MaxLength = 40
            Me.columnAcPromotionCashRebatePlanSchPromoMDesc.AllowDBNull = false
            ' The description is required and allows up to 100 characters.
            Me.columnAcPromotionCashRebatePlanSchPromoMDesc.MaxLength = 100
            ' The plan ID is required here as in the child tables. Nothing checks that a day or
            ' range row's plan ID matches the one on its SchPromoM row.
            Me.columnAcPromotionCashRebatePlanID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanID.MaxLength = 40
            ' Both dates are required. Nothing here enforces that the end falls on or after the
            ' start.
            Me.columnSchPromoStartDate.AllowDBNull = false
            Me.columnSchPromoEndDate.AllowDBNull = false
            Me.columnSchPromoDiscountType.AllowDBNull = false
            ' The discount type is one character at most. Its value decides how
            ' SchPromoDiscountValue is read, and that reading is not done here.
            Me.columnSchPromoDiscountType.MaxLength = 1
            ' The discount value is required and must be a Decimal. No range or sign is checked
            ' here.
            Me.columnSchPromoDiscountValue.AllowDBNull = false
            ' SchPromoIsAllDayEvent is required and holds at most one character. Its meaning is
            ' not set here.
            Me.columnSchPromoIsAllDayEvent.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required on SchPromoM rows as well, with no default value.
            Me.columnStamp.AllowDBNull = false
            ' The cash rebate type is required and allows up to 20 characters.
            Me.columnSchPromoCashRebateType.AllowDBNull = false
            Me.columnSchPromoCashRebateType.MaxLength = 20
            ' Both codes are optional and allow up to 20 characters; read them only after
            ' IsAcDiscountCodeNull or IsAcPaymentCodeNull returns False.
            Me.columnAcDiscountCode.MaxLength = 20
            Me.columnAcPaymentCode.MaxLength = 20
            ' The confirmed and cancelled flags are required, while their dates and user fields
            ' are optional. Nothing here keeps a flag consistent with its date.
            Me.columnSchIsConfirmed.AllowDBNull = false
            Me.columnSchIsConfirmed.MaxLength = 1
            ' SchConfirmBy allows up to 20 characters and may hold DBNull.
            Me.columnSchConfirmBy.MaxLength = 20
            Me.columnSchIsCanceled.AllowDBNull = false
            Me.columnSchIsCanceled.MaxLength = 1
            ' SchCancelBy, like SchConfirmBy, is optional and limited to 20 characters.
            Me.columnSchCancelBy.MaxLength = 20
            ' This flag is optional, unlike the others. Its getter throws on DBNull, so check
            ' IsIsExcludePromoItemNull first.
            Me.columnIsExcludePromoItem.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionCashRebatePlanSchPromoMRow() As AcPromotionCashRebatePlanSchPromoMRow
            ' Returns a detached row. Callers set every required column before adding it,
            ' including SchPromoCashRebateType, SchIsConfirmed and SchIsCanceled.
            Return CType(Me.NewRow,AcPromotionCashRebatePlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row created through NewRow the typed SchPromoM row class.
            Return New AcPromotionCashRebatePlanSchPromoMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row class to the typed base.
            Return GetType(AcPromotionCashRebatePlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in the day table, the untyped RowChanged handlers run before the typed event.
            MyBase.OnRowChanged(e)
            ' The cast holds because NewRowFromBuilder creates only this row class.
            RaiseEvent AcPromotionCashRebatePlanSchPromoMRowChanged(Me, New AcPromotionCashRebatePlanSchPromoMRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Example: calling AcceptChanges on an edited row raises this event with Action
            ' Commit.
            RaiseEvent AcPromotionCashRebatePlanSchPromoMRowChanging(Me, New AcPromotionCashRebatePlanSchPromoMRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The header row is already marked deleted here. Its day and range rows are untouched,
            ' because no relation links them.
            MyBase.OnRowDeleted(e)
            RaiseEvent AcPromotionCashRebatePlanSchPromoMRowDeleted(Me, New AcPromotionCashRebatePlanSchPromoMRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Handlers still see the row's current values here, including its ID, which can be
            ' used to find the matching day and range rows.
            RaiseEvent AcPromotionCashRebatePlanSchPromoMRowDeleting(Me, New AcPromotionCashRebatePlanSchPromoMRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionCashRebatePlanSchPromoMRow(ByVal row As AcPromotionCashRebatePlanSchPromoMRow)
            ' Removes the header outright. Rows in the day and range tables that carry its ID stay
            ' as they are.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the header table, built the same way as the day table's: optional
        ''' inline schema, required diffgram, fixed namespace and type-name attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the same wildcard sequence as the other table providers. Only the
            ' tableTypeName value differs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Another throwaway dataset, created on every call for its namespace and schema.
            Dim ds As ims20721AcPromotionCashRebateSchWizardDM = New ims20721AcPromotionCashRebateSchWizardDM()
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
            ' Must equal this table's class name.
            attribute2.FixedValue = "AcPromotionCashRebatePlanSchPromoMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as the other providers. Only the table type name differs in
            ' the returned type.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once. The candidates are then written into s2 one at a time.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates the reused buffer, as in the dataset provider.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match returns without adding, so the set keeps a single copy
                            ' of the dataset schema.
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
            ' No identical schema was found, so this one is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcPromotionCashRebatePlanSchPromoRangeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionCashRebatePlanSchPromoRangeRow)
        
        ''' <summary>
        ''' Key column of the range table.
        ''' </summary>
        Private columnAcPromotionCashRebatePlanSchPromoRangeID As Global.System.Data.DataColumn
        
        Private columnAcPromotionCashRebatePlanID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The SchPromoM ID copied into each range row. No constraint links it to the SchPromoM
        ''' table.
        ''' </summary>
        Private columnAcPromotionCashRebatePlanSchPromoMID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Lower and upper bill amounts as Decimal values. This class compares neither one with the
        ''' other.
        ''' </summary>
        Private columnBillAmountEffectiveFrom As Global.System.Data.DataColumn
        
        Private columnBillAmountInvalidWhen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DiscountType is one character and DiscountValue a Decimal, the same pair as on the
        ''' SchPromoM table but stored for each range.
        ''' </summary>
        Private columnDiscountType As Global.System.Data.DataColumn
        
        Private columnDiscountValue As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Must equal the name the dataset's InitVars looks up for this table.
            Me.TableName = "AcPromotionCashRebatePlanSchPromoRange"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps an untyped range table. The columns arrive later through the Merge, and the source
        ''' table must belong to a DataSet.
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
            ' Binds the column fields to the columns the base constructor restored.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoRangeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoRangeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillAmountEffectiveFromColumn() As Global.System.Data.DataColumn
            Get
                ' Decimal column that can be used by name in Select and sort expressions.
                Return Me.columnBillAmountEffectiveFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillAmountInvalidWhenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAmountInvalidWhen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountValue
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row, Deleted ones included, as in the other two tables.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionCashRebatePlanSchPromoRangeRow
            Get
                ' The cast holds because every row of this table comes from NewRowFromBuilder.
                Return CType(Me.Rows(index),AcPromotionCashRebatePlanSchPromoRangeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for range rows, raised after the matching untyped events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoRangeRowChanging As AcPromotionCashRebatePlanSchPromoRangeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoRangeRowChanged As AcPromotionCashRebatePlanSchPromoRangeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoRangeRowDeleting As AcPromotionCashRebatePlanSchPromoRangeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionCashRebatePlanSchPromoRangeRowDeleted As AcPromotionCashRebatePlanSchPromoRangeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionCashRebatePlanSchPromoRangeRow(ByVal row As AcPromotionCashRebatePlanSchPromoRangeRow)
            ' The row must come from NewAcPromotionCashRebatePlanSchPromoRangeRow, be detached and
            ' have every required column set, or the add throws.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' As in the other tables, this overload always fills the Date audit fields. Use the
        ''' row-based path with SetCreateDateNull or SetEditDateNull to keep them null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionCashRebatePlanSchPromoRangeRow( _
                    ByVal AcPromotionCashRebatePlanSchPromoRangeID As String,  _
                    ByVal AcPromotionCashRebatePlanID As String,  _
                    ByVal AcPromotionCashRebatePlanSchPromoMID As String,  _
                    ByVal BillAmountEffectiveFrom As Decimal,  _
                    ByVal BillAmountInvalidWhen As Decimal,  _
                    ByVal DiscountType As String,  _
                    ByVal DiscountValue As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcPromotionCashRebatePlanSchPromoRangeRow
            ' NewRow supplies a detached typed row with every cell DBNull.
            Dim rowAcPromotionCashRebatePlanSchPromoRangeRow As AcPromotionCashRebatePlanSchPromoRangeRow = CType(Me.NewRow,AcPromotionCashRebatePlanSchPromoRangeRow)
            ' Values are positional, as in the other two tables. Index 3 is the lower bill amount,
            ' 4 the upper one and 6 the discount value. All three are Decimal, so a swap between
            ' them passes every type check and goes unnoticed.
            Dim columnValuesArray() As Object = New Object() {AcPromotionCashRebatePlanSchPromoRangeID, AcPromotionCashRebatePlanID, AcPromotionCashRebatePlanSchPromoMID, BillAmountEffectiveFrom, BillAmountInvalidWhen, DiscountType, DiscountValue, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Example: passing 100, 500 and 5 for the two bill amounts and the discount value
            ' stores 100 at index 3, 500 at index 4 and 5 at index 6. Passing them in another
            ' order stores them in that other order.
            rowAcPromotionCashRebatePlanSchPromoRangeRow.ItemArray = columnValuesArray
            ' Rows.Add checks the key and the required columns. A duplicate range ID throws
            ' ConstraintException, and the row is not added.
            Me.Rows.Add(rowAcPromotionCashRebatePlanSchPromoRangeRow)
            ' Returns the attached row, in the Added state until AcceptChanges.
            Return rowAcPromotionCashRebatePlanSchPromoRangeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionCashRebatePlanSchPromoRangeID(ByVal AcPromotionCashRebatePlanSchPromoRangeID As String) As AcPromotionCashRebatePlanSchPromoRangeRow
            ' Looks up through the range table's primary key and returns Nothing when the ID is
            ' absent.
            Return CType(Me.Rows.Find(New Object() {AcPromotionCashRebatePlanSchPromoRangeID}),AcPromotionCashRebatePlanSchPromoRangeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionCashRebatePlanSchPromoRangeDataTable = CType(MyBase.Clone,AcPromotionCashRebatePlanSchPromoRangeDataTable)
            ' Rebinds the clone's column fields to its own columns, not to this table's.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionCashRebatePlanSchPromoRangeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column field is found by name. A missing column leaves its field Nothing.
            Me.columnAcPromotionCashRebatePlanSchPromoRangeID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoRangeID")
            Me.columnAcPromotionCashRebatePlanID = MyBase.Columns("AcPromotionCashRebatePlanID")
            Me.columnAcPromotionCashRebatePlanSchPromoMID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoMID")
            Me.columnBillAmountEffectiveFrom = MyBase.Columns("BillAmountEffectiveFrom")
            Me.columnBillAmountInvalidWhen = MyBase.Columns("BillAmountInvalidWhen")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnDiscountValue = MyBase.Columns("DiscountValue")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these adds sets the positions used by
            ' AddAcPromotionCashRebatePlanSchPromoRangeRow.
            Me.columnAcPromotionCashRebatePlanSchPromoRangeID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanSchPromoRangeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanSchPromoRangeID)
            Me.columnAcPromotionCashRebatePlanID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanID)
            Me.columnAcPromotionCashRebatePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionCashRebatePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionCashRebatePlanSchPromoMID)
            ' Both bill amount columns are Decimal, at positions 3 and 4.
            Me.columnBillAmountEffectiveFrom = New Global.System.Data.DataColumn("BillAmountEffectiveFrom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAmountEffectiveFrom)
            Me.columnBillAmountInvalidWhen = New Global.System.Data.DataColumn("BillAmountInvalidWhen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAmountInvalidWhen)
            Me.columnDiscountType = New Global.System.Data.DataColumn("DiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountType)
            ' DiscountValue is Decimal at index 6, right after the one-character DiscountType at
            ' index 5.
            Me.columnDiscountValue = New Global.System.Data.DataColumn("DiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountValue)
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
            ' Passing True makes the range ID the PrimaryKey, which
            ' FindByAcPromotionCashRebatePlanSchPromoRangeID uses. A duplicate ID throws
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionCashRebatePlanSchPromoRange", New Global.System.Data.DataColumn() {Me.columnAcPromotionCashRebatePlanSchPromoRangeID}, true))
            ' The range ID is required. A row without one fails the add with
            ' NoNullAllowedException.
            Me.columnAcPromotionCashRebatePlanSchPromoRangeID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanSchPromoRangeID.Unique = true
            Me.columnAcPromotionCashRebatePlanSchPromoRangeID.MaxLength = 40
            Me.columnAcPromotionCashRebatePlanID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanID.MaxLength = 40
            Me.columnAcPromotionCashRebatePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionCashRebatePlanSchPromoMID.MaxLength = 40
            ' Both bill amount bounds are required. This table enforces no ordering between them
            ' and no overlap between ranges of one header.
            Me.columnBillAmountEffectiveFrom.AllowDBNull = false
            Me.columnBillAmountInvalidWhen.AllowDBNull = false
            ' The discount type is one character at most, and both it and the discount value are
            ' required.
            Me.columnDiscountType.AllowDBNull = false
            Me.columnDiscountType.MaxLength = 1
            ' DiscountValue is required, and no range or sign check is made on it.
            Me.columnDiscountValue.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required here as well, with no default value.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionCashRebatePlanSchPromoRangeRow() As AcPromotionCashRebatePlanSchPromoRangeRow
            ' Returns a detached typed row with every cell DBNull. It joins the table only when it
            ' is added.
            Return CType(Me.NewRow,AcPromotionCashRebatePlanSchPromoRangeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row created through NewRow the typed range row class.
            Return New AcPromotionCashRebatePlanSchPromoRangeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionCashRebatePlanSchPromoRangeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in the other tables, the untyped handlers run first, then the typed event.
            MyBase.OnRowChanged(e)
            ' The cast holds for the same reason as in the other tables.
            RaiseEvent AcPromotionCashRebatePlanSchPromoRangeRowChanged(Me, New AcPromotionCashRebatePlanSchPromoRangeRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoRangeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcPromotionCashRebatePlanSchPromoRangeRowChanging(Me, New AcPromotionCashRebatePlanSchPromoRangeRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoRangeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' After this point the range row's current values can no longer be read. The Original
            ' version still holds them for a row that existed before the delete, until
            ' AcceptChanges.
            RaiseEvent AcPromotionCashRebatePlanSchPromoRangeRowDeleted(Me, New AcPromotionCashRebatePlanSchPromoRangeRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoRangeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcPromotionCashRebatePlanSchPromoRangeRowDeleting(Me, New AcPromotionCashRebatePlanSchPromoRangeRowChangeEvent(CType(e.Row,AcPromotionCashRebatePlanSchPromoRangeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionCashRebatePlanSchPromoRangeRow(ByVal row As AcPromotionCashRebatePlanSchPromoRangeRow)
            ' Removes the range outright, leaving no Deleted row behind.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the range table, built the same way as the day table's provider.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The same provider shape as the other tables, naming the range table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20721AcPromotionCashRebateSchWizardDM = New ims20721AcPromotionCashRebateSchWizardDM()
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
            ' Must equal this table's class name.
            attribute2.FixedValue = "AcPromotionCashRebatePlanSchPromoRangeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as the other providers. An identical dataset schema already
            ' in the set is not added again.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once and then compared against each candidate from the set.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates the reused buffer before each candidate is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match means the set already holds this schema, so the method
                            ' returns without adding it.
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
            ' Reached when no identical schema was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionCashRebatePlanSchPromoDayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table captured by the constructor. Every property reaches its column object
        ''' through this field, so a row stays tied to the table that created it.
        ''' </summary>
        Private tableAcPromotionCashRebatePlanSchPromoDay As AcPromotionCashRebatePlanSchPromoDayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' This is reached only through NewRowFromBuilder. It keeps the typed table so the
            ' properties can reach the column objects directly.
            MyBase.New(rb)
            Me.tableAcPromotionCashRebatePlanSchPromoDay = CType(Me.Table,AcPromotionCashRebatePlanSchPromoDayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanSchPromoDayID() As String
            Get
                ' Required columns are read without a null guard. On a new row whose value has not
                ' been set yet, the cell holds DBNull and the cast throws InvalidCastException,
                ' not StrongTypingException.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.AcPromotionCashRebatePlanSchPromoDayIDColumn),String)
            End Get
            Set
                ' Assigning a duplicate ID to an attached row outside BeginEdit throws
                ' ConstraintException at once. A value longer than 40 characters is rejected.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.AcPromotionCashRebatePlanSchPromoDayIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanID() As String
            Get
                ' Required. Reading it before it is set throws InvalidCastException, as with the
                ' ID.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.AcPromotionCashRebatePlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.AcPromotionCashRebatePlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanSchPromoMID() As String
            Get
                ' Returns the SchPromoM ID as stored. No lookup into the SchPromoM table is made.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.AcPromotionCashRebatePlanSchPromoMIDColumn),String)
            End Get
            Set
                ' Changing this value moves the row to another SchPromoM ID, with no check that
                ' the target exists.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.AcPromotionCashRebatePlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPromoDay() As String
            Get
                ' Returns the one-character flag as a String, not a Boolean, so callers compare
                ' the character themselves.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.IsPromoDayColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.IsPromoDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoDayCode() As String
            Get
                ' The required day code, up to 10 characters.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.PromoDayCodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.PromoDayCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoStartTime() As Date
            Get
                ' Required, yet unset on a fresh row. Reading it before assignment throws
                ' InvalidCastException from the Date cast.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.PromoStartTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.PromoStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoEndTime() As Date
            Get
                ' Required and read without a null guard, like the start time. The two times are
                ' not compared.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.PromoEndTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.PromoEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' This column is optional. A DBNull value comes out as StrongTypingException
                    ' naming the column, so call IsCreateByNull first when the value may be
                    ' absent.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the inner exception. Only DBNull
                    ' can reach this path, because the column stores only strings.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionCashRebatePlanSchPromoDay'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' A value longer than 20 characters is rejected by the column's MaxLength.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' CreateDate may be DBNull; check IsCreateDateNull before reading to avoid
                    ' StrongTypingException.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionCashRebatePlanSchPromoDay'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Optional, like CreateBy, so check IsEditByNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionCashRebatePlanSchPromoDay' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Optional. A DBNull EditDate makes this getter throw StrongTypingException.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionCashRebatePlanSchPromoDay' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is required, so once the row is added this cast always finds an Integer.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' True when CreateBy holds DBNull. This is the test to run before reading the
            ' property.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores DBNull. After this, CreateBy throws on read until a new value is set.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' True when CreateDate holds DBNull, which is the case on a new row until a date is
            ' set.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Stores DBNull. The date property then throws until a new date is assigned.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' True when EditBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Stores DBNull in EditBy. Reading it afterwards throws StrongTypingException until a
            ' value is set.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' True when EditDate holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Stores DBNull in EditDate. This is how a row built through the single-row path keeps
            ' the date empty.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoDay.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionCashRebatePlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed SchPromoM table captured at construction. Every property reads its column
        ''' through this field.
        ''' </summary>
        Private tableAcPromotionCashRebatePlanSchPromoM As AcPromotionCashRebatePlanSchPromoMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Keeps the header table so each property reaches its column without a name lookup.
            Me.tableAcPromotionCashRebatePlanSchPromoM = CType(Me.Table,AcPromotionCashRebatePlanSchPromoMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanSchPromoMID() As String
            Get
                ' Required key value. Reading it on a new row before it is set throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPromotionCashRebatePlanSchPromoMIDColumn),String)
            End Get
            Set
                ' Setting a value that is already used by another attached row throws
                ' ConstraintException, because of the primary key.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPromotionCashRebatePlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanSchPromoMDesc() As String
            Get
                ' The required description, up to 100 characters.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPromotionCashRebatePlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPromotionCashRebatePlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanID() As String
            Get
                ' The required plan ID. No other table is consulted.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPromotionCashRebatePlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPromotionCashRebatePlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                ' Required, so it is filled once the row is added. On a fresh row it is DBNull and
                ' the cast throws InvalidCastException.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                ' Required, like the start date, and read without a null guard. The two dates are
                ' not compared.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountType() As String
            Get
                ' Returns the one-character discount type as a String.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountValue() As Decimal
            Get
                ' Stored as Decimal with no scale or range applied here. Values round-trip exactly
                ' as set.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                ' Returns the one-character flag as a String. Its meaning is not interpreted here.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' Optional. A DBNull value surfaces as StrongTypingException, so check
                    ' IsCreateByNull first.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionCashRebatePlanSchPromoM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Optional. Check IsCreateDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionCashRebatePlanSchPromoM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Optional. Check IsEditByNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionCashRebatePlanSchPromoM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Optional. Check IsEditDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionCashRebatePlanSchPromoM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Required Integer, always present once the row is added.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoCashRebateType() As String
            Get
                ' Required string of up to 20 characters. Reading it before it is set throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoCashRebateTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchPromoCashRebateTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcDiscountCode() As String
            Get
                Try 
                    ' This code is optional. Call IsAcDiscountCodeNull first, or a DBNull surfaces
                    ' as StrongTypingException.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcDiscountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountCode' in table 'AcPromotionCashRebatePlanSchProm"& _ 
                            "oM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcDiscountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPaymentCode() As String
            Get
                Try 
                    ' Optional payment code. Check IsAcPaymentCodeNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPaymentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPaymentCode' in table 'AcPromotionCashRebatePlanSchPromoM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPaymentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                ' The confirmed flag is required and always readable on an added row. Its date and
                ' user fields may still be DBNull.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    ' This date is optional even when SchIsConfirmed is set, so check
                    ' IsSchConfirmDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'AcPromotionCashRebatePlanSchProm"& _ 
                            "oM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    ' The optional user name for the confirmation. Check IsSchConfirmByNull before
                    ' reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'AcPromotionCashRebatePlanSchPromoM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                ' The required cancelled flag. It is independent of the cancel date and user
                ' fields.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    ' The cancel date is optional independently of SchIsCanceled. Check
                    ' IsSchCancelDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'AcPromotionCashRebatePlanSchPromo"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    ' The optional user name for the cancellation. Check IsSchCancelByNull before
                    ' reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'AcPromotionCashRebatePlanSchPromoM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExcludePromoItem() As String
            Get
                Try 
                    ' This flag is optional, so a DBNull value throws StrongTypingException; check
                    ' IsIsExcludePromoItemNull first.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoM.IsExcludePromoItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExcludePromoItem' in table 'AcPromotionCashRebatePlanSchP"& _ 
                            "romoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoM.IsExcludePromoItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' True when CreateBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores DBNull in the header's CreateBy. Until a value is set again, reading it
            ' throws StrongTypingException.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' True when CreateDate holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Stores DBNull in CreateDate. The date property then throws until a new date is set.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' True when EditBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Stores DBNull in EditBy.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' True when EditDate holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Stores DBNull in EditDate, which the twenty-three-value Add overload always fills.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcDiscountCodeNull() As Boolean
            ' True when AcDiscountCode holds DBNull. Call this before reading the code.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.AcDiscountCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcDiscountCodeNull()
            ' Stores DBNull in AcDiscountCode. Reading it afterwards throws StrongTypingException.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcDiscountCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcPaymentCodeNull() As Boolean
            ' True when AcPaymentCode holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPaymentCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcPaymentCodeNull()
            ' Stores DBNull in AcPaymentCode.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.AcPaymentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmDateNull() As Boolean
            ' True when SchConfirmDate holds DBNull, whatever SchIsConfirmed holds.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmDateNull()
            ' Clears the confirm date. This is the only way the typed API leaves it empty after
            ' the 23-value add overload has filled it.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            ' True when SchConfirmBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            ' Stores DBNull in SchConfirmBy. The confirmed flag is left as it is.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelDateNull() As Boolean
            ' True when SchCancelDate holds DBNull, whatever SchIsCanceled holds.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelDateNull()
            ' Clears the cancel date that the 23-value add overload always fills.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelByNull() As Boolean
            ' True when SchCancelBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelByNull()
            ' Stores DBNull in SchCancelBy. The cancelled flag is left as it is.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.SchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsExcludePromoItemNull() As Boolean
            ' True when IsExcludePromoItem holds DBNull. Call this before reading the flag.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoM.IsExcludePromoItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsExcludePromoItemNull()
            ' Stores DBNull in IsExcludePromoItem. The column allows it, unlike the other flags in
            ' this table.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoM.IsExcludePromoItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionCashRebatePlanSchPromoRangeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed range table captured at construction. Every property reads its column through
        ''' this field.
        ''' </summary>
        Private tableAcPromotionCashRebatePlanSchPromoRange As AcPromotionCashRebatePlanSchPromoRangeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Keeps the range table for direct column access by the properties.
            Me.tableAcPromotionCashRebatePlanSchPromoRange = CType(Me.Table,AcPromotionCashRebatePlanSchPromoRangeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanSchPromoRangeID() As String
            Get
                ' The required key value. Reading it before it is set throws InvalidCastException.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.AcPromotionCashRebatePlanSchPromoRangeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.AcPromotionCashRebatePlanSchPromoRangeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanID() As String
            Get
                ' The required plan ID, not checked against any other table.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.AcPromotionCashRebatePlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.AcPromotionCashRebatePlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionCashRebatePlanSchPromoMID() As String
            Get
                ' Returns the SchPromoM ID as stored. No lookup into the SchPromoM table is made.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.AcPromotionCashRebatePlanSchPromoMIDColumn),String)
            End Get
            Set
                ' Changing this value moves the range to another SchPromoM ID, with no check that
                ' the target exists.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.AcPromotionCashRebatePlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillAmountEffectiveFrom() As Decimal
            Get
                ' The lower bound is required. It is not compared here with BillAmountInvalidWhen.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.BillAmountEffectiveFromColumn),Decimal)
            End Get
            Set
                ' The value is stored as given. Nothing compares it with the upper bound on
                ' assignment.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.BillAmountEffectiveFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillAmountInvalidWhen() As Decimal
            Get
                ' The upper bound is required and carries no link to the lower one in this class.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.BillAmountInvalidWhenColumn),Decimal)
            End Get
            Set
                ' The value is stored as given, even when it is below the lower bound.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.BillAmountInvalidWhenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountType() As String
            Get
                ' Returns the one-character discount type as a String.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.DiscountTypeColumn),String)
            End Get
            Set
                ' A value longer than one character is rejected by the column's MaxLength.
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValue() As Decimal
            Get
                ' The discount value is required and read as a Decimal, whatever the DiscountType
                ' holds.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.DiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.DiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' CreateBy is optional here as in the other tables; check IsCreateByNull
                    ' first.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionCashRebatePlanSchPromoRange'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionCashRebatePlanSchPromoRang"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Optional. Check IsEditByNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionCashRebatePlanSchPromoRange' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Optional. Check IsEditDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionCashRebatePlanSchPromoRange"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Required Integer, always present once the row is added.
                Return CType(Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' True when CreateBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores DBNull in the range's CreateBy. Reading it afterwards throws
            ' StrongTypingException until it is set.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' True when CreateDate holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Stores DBNull in CreateDate. The date property then throws until a new date is set.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' True when EditBy holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Stores DBNull in EditBy.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' True when EditDate holds DBNull.
            Return Me.IsNull(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Stores DBNull in EditDate, which the positional Add overload always fills.
            Me(Me.tableAcPromotionCashRebatePlanSchPromoRange.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionCashRebatePlanSchPromoDayRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The day row the event refers to. For Deleted events the row is already marked deleted.
        ''' </summary>
        Private eventRow As AcPromotionCashRebatePlanSchPromoDayRow
        
        ''' <summary>
        ''' The DataRowAction passed on from the untyped event, such as Add, Change, Commit or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionCashRebatePlanSchPromoDayRow, ByVal action As Global.System.Data.DataRowAction)
            ' Holds the row and action exactly as the table passed them. The row can already be
            ' deleted for the Deleted event.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionCashRebatePlanSchPromoDayRow
            Get
                ' Returns the same row object the table holds, so changes made through it affect
                ' the table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action unchanged from the untyped event.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionCashRebatePlanSchPromoMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The SchPromoM row the event refers to.
        ''' </summary>
        Private eventRow As AcPromotionCashRebatePlanSchPromoMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionCashRebatePlanSchPromoMRow, ByVal action As Global.System.Data.DataRowAction)
            ' Holds the header row and action as raised by the header table.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionCashRebatePlanSchPromoMRow
            Get
                ' Returns the SchPromoM row that the table's override passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action from the untyped event, unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionCashRebatePlanSchPromoRangeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The range row the event refers to.
        ''' </summary>
        Private eventRow As AcPromotionCashRebatePlanSchPromoRangeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionCashRebatePlanSchPromoRangeRow, ByVal action As Global.System.Data.DataRowAction)
            ' Holds the range row and action as raised by the range table.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionCashRebatePlanSchPromoRangeRow
            Get
                ' Returns the range row that the table's override passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action from the untyped event, unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

' Holds a supplier goods-return advice as one in-memory DataSet of eight strongly typed tables,
' with a typed property and a private field for each. The public constructor builds all eight
' through InitClass. The serialization constructor and ReadXmlSerializable rebuild them from an
' incoming schema by looking each one up by name. InitVars keeps the typed fields in step with the
' base Tables collection, and SchemaChanged reruns it whenever a table or relation is removed.
' GetTypedDataSetSchema and GetSchemaSerializable supply the XML schema that XML serialization
' asks for.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25850AcSupGoodsReturnAdviseMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25850AcSupGoodsReturnAdviseMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each of the eight table fields caches the table of the same name in MyBase.Tables. InitClass
    ''' sets them, and InitVars refreshes them by name lookup. After deserialization, or after a
    ''' table is removed, a field is Nothing when no table of that name is present.
    ''' </summary>
    Private tableAcSupGoodsReturnAdviseD As AcSupGoodsReturnAdviseDDataTable
    
    Private tableAcSupGoodsReturnAdviseFile As AcSupGoodsReturnAdviseFileDataTable
    
    Private tableAcSupGoodsReturnAdviseM As AcSupGoodsReturnAdviseMDataTable
    
    Private tableAcSupGoodsReturnAdviseDSerial As AcSupGoodsReturnAdviseDSerialDataTable
    
    Private tableAcPostingSupGoodsReturnAdvise As AcPostingSupGoodsReturnAdviseDataTable
    
    Private tableAcSupGoodsReturnAdviseDBatch As AcSupGoodsReturnAdviseDBatchDataTable
    
    Private tableAcSupGoodsReturnAdviseDOpticalLens As AcSupGoodsReturnAdviseDOpticalLensDataTable
    
    Private tableAcSupGoodsReturnAdviseDOpticalContactLens As AcSupGoodsReturnAdviseDOpticalContactLensDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema, which
    ''' makes serialization write the schema next to the data, and InitClass sets the same value
    ''' again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs inside a BeginInit/EndInit pair, so the eight tables are added while the
        ' DataSet is in its initialization state.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the tables. From then on,
        ' removing any table or relation reruns InitVars, so the typed fields do not keep pointing
        ' at a table that has left the collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema from info itself,
        ' because the code below builds it.
        MyBase.New(info, context, false)
        ' For binary-format data, the tables are taken from whatever the base collection already
        ' holds. InitVars(false) only binds the typed fields and skips each table's own InitVars.
        ' The handlers are then attached and the method returns early, skipping the schema parsing
        ' below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" key of info. It is read first
        ' because both branches below need it before any rows can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema text is parsed into a scratch DataSet. Each table whose
        ' name matches one of the eight is then wrapped in its typed class and added here, so
        ' later lookups by name find the typed instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table is handled separately: if the incoming schema lacks a table, that Add is
            ' skipped and the matching field ends up Nothing after InitVars. For example, a schema
            ' without AcSupGoodsReturnAdviseDBatch leaves the AcSupGoodsReturnAdviseDBatch
            ' property returning Nothing.
            If (Not (ds.Tables("AcSupGoodsReturnAdviseD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDDataTable(ds.Tables("AcSupGoodsReturnAdviseD")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseFileDataTable(ds.Tables("AcSupGoodsReturnAdviseFile")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseMDataTable(ds.Tables("AcSupGoodsReturnAdviseM")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDSerialDataTable(ds.Tables("AcSupGoodsReturnAdviseDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupGoodsReturnAdvise")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupGoodsReturnAdviseDataTable(ds.Tables("AcPostingSupGoodsReturnAdvise")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDBatchDataTable(ds.Tables("AcSupGoodsReturnAdviseDBatch")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDOpticalLensDataTable(ds.Tables("AcSupGoodsReturnAdviseDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDOpticalContactLensDataTable(ds.Tables("AcSupGoodsReturnAdviseDOpticalContactLens")))
            End If
            ' The DataSet-level settings are copied from the parsed schema, including
            ' EnforceConstraints, so this instance behaves the way the sender's DataSet was
            ' configured.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings over whatever the typed wrapping above did
            ' not cover, adding any schema items from ds that this DataSet still lacks.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars passes true, so the fields are rebound and each typed
            ' table's own InitVars also runs on the tables just added.
            Me.InitVars
        Else
            ' In any other mode the schema text is read straight into this DataSet, and this
            ' branch itself makes no typed wrapping or InitVars call.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded only after the schema is in place, because the rows need their
        ' tables and columns to exist before they can be read.
        Me.GetSerializationData(info, context)
        ' The SchemaChanged handlers are attached last, so the table additions made during
        ' deserialization never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseD() As AcSupGoodsReturnAdviseDDataTable
        Get
            ' Each typed table property returns its cached field rather than looking the table up,
            ' so its value is only as current as the last InitVars call.
            Return Me.tableAcSupGoodsReturnAdviseD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseFile() As AcSupGoodsReturnAdviseFileDataTable
        Get
            Return Me.tableAcSupGoodsReturnAdviseFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseM() As AcSupGoodsReturnAdviseMDataTable
        Get
            Return Me.tableAcSupGoodsReturnAdviseM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseDSerial() As AcSupGoodsReturnAdviseDSerialDataTable
        Get
            Return Me.tableAcSupGoodsReturnAdviseDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingSupGoodsReturnAdvise() As AcPostingSupGoodsReturnAdviseDataTable
        Get
            Return Me.tableAcPostingSupGoodsReturnAdvise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseDBatch() As AcSupGoodsReturnAdviseDBatchDataTable
        Get
            Return Me.tableAcSupGoodsReturnAdviseDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseDOpticalLens() As AcSupGoodsReturnAdviseDOpticalLensDataTable
        Get
            Return Me.tableAcSupGoodsReturnAdviseDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReturnAdviseDOpticalContactLens() As AcSupGoodsReturnAdviseDOpticalContactLensDataTable
        Get
            Return Me.tableAcSupGoodsReturnAdviseDOpticalContactLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the stored mode. Clone copies this value onto the new instance.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Storing the value changes nothing immediately; it takes effect the next time this
            ' DataSet is serialized.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization; it still
            ' returns the same base collection.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Like Tables, this returns the base collection unchanged and is hidden from designer
            ' serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' An override of the base DataSet's hook for rebuilding a derived DataSet. It creates the
        ' eight typed tables afresh inside an init block. Unlike the public constructor, it
        ' attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone returns an instance of this class holding a copy of the structure, and the
        ' cast relies on that type. InitVars then binds the copy's fields to the copy's own
        ' tables, so the clone does not share tables with the original.
        Dim cln As ims25850AcSupGoodsReturnAdviseMDM = CType(MyBase.Clone,ims25850AcSupGoodsReturnAdviseMDM)
        cln.InitVars
        ' The serialization mode is copied over, so the clone serializes in the same way as the
        ' original.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false tells designer serialization not to persist the Tables collection.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' As with ShouldSerializeTables, returning false keeps the Relations collection from being
        ' persisted by the designer.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The schema mode is worked out from the reader itself. In IncludeSchema mode, Reset first
        ' clears the current tables and relations, so the typed tables can be rebuilt from the
        ' incoming stream without name clashes.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ds.ReadXml consumes the stream from the reader, which can hold both schema and rows,
            ' into a scratch DataSet that the steps below copy from.
            ds.ReadXml(reader)
            ' The same name-by-name wrapping as in the serialization constructor: only tables
            ' present in the stream get typed instances, and the rest of the fields become Nothing
            ' at InitVars.
            If (Not (ds.Tables("AcSupGoodsReturnAdviseD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDDataTable(ds.Tables("AcSupGoodsReturnAdviseD")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseFileDataTable(ds.Tables("AcSupGoodsReturnAdviseFile")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseMDataTable(ds.Tables("AcSupGoodsReturnAdviseM")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDSerialDataTable(ds.Tables("AcSupGoodsReturnAdviseDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupGoodsReturnAdvise")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupGoodsReturnAdviseDataTable(ds.Tables("AcPostingSupGoodsReturnAdvise")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDBatchDataTable(ds.Tables("AcSupGoodsReturnAdviseDBatch")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDOpticalLensDataTable(ds.Tables("AcSupGoodsReturnAdviseDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupGoodsReturnAdviseDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReturnAdviseDOpticalContactLensDataTable(ds.Tables("AcSupGoodsReturnAdviseDOpticalContactLens")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings in the contents of ds and adds any schema items still missing. InitVars
            ' then rebinds every typed field to the tables that now exist.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Otherwise the XML is read directly into the current tables. InitVars runs afterwards
            ' because ReadXml can change the collection the fields point into.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound after writing. Without this, the reader would start at the end of
        ' the stream and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The common overload: rebinds the fields and also runs each table's InitVars.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Each table is fetched by name and cast to its typed class. If the name is absent, Tables
        ' returns Nothing and the field becomes Nothing. If a table of that name exists but is not
        ' the typed class, the CType cast throws InvalidCastException.
        Me.tableAcSupGoodsReturnAdviseD = CType(MyBase.Tables("AcSupGoodsReturnAdviseD"),AcSupGoodsReturnAdviseDDataTable)
        ' When initTable is False, as on the binary deserialization path, only the fields are
        ' bound. The tables' own InitVars calls are skipped.
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseD) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseD.InitVars
            End If
        End If
        Me.tableAcSupGoodsReturnAdviseFile = CType(MyBase.Tables("AcSupGoodsReturnAdviseFile"),AcSupGoodsReturnAdviseFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseFile) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseFile.InitVars
            End If
        End If
        Me.tableAcSupGoodsReturnAdviseM = CType(MyBase.Tables("AcSupGoodsReturnAdviseM"),AcSupGoodsReturnAdviseMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseM) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseM.InitVars
            End If
        End If
        Me.tableAcSupGoodsReturnAdviseDSerial = CType(MyBase.Tables("AcSupGoodsReturnAdviseDSerial"),AcSupGoodsReturnAdviseDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseDSerial) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseDSerial.InitVars
            End If
        End If
        Me.tableAcPostingSupGoodsReturnAdvise = CType(MyBase.Tables("AcPostingSupGoodsReturnAdvise"),AcPostingSupGoodsReturnAdviseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingSupGoodsReturnAdvise) Is Nothing) Then
                Me.tableAcPostingSupGoodsReturnAdvise.InitVars
            End If
        End If
        Me.tableAcSupGoodsReturnAdviseDBatch = CType(MyBase.Tables("AcSupGoodsReturnAdviseDBatch"),AcSupGoodsReturnAdviseDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseDBatch) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseDBatch.InitVars
            End If
        End If
        Me.tableAcSupGoodsReturnAdviseDOpticalLens = CType(MyBase.Tables("AcSupGoodsReturnAdviseDOpticalLens"),AcSupGoodsReturnAdviseDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseDOpticalLens) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseDOpticalLens.InitVars
            End If
        End If
        Me.tableAcSupGoodsReturnAdviseDOpticalContactLens = CType(MyBase.Tables("AcSupGoodsReturnAdviseDOpticalContactLens"),AcSupGoodsReturnAdviseDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReturnAdviseDOpticalContactLens) Is Nothing) Then
                Me.tableAcSupGoodsReturnAdviseDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the DataSet name used in XML, an empty prefix, and enforced constraints. It then
        ' creates the eight tables and adds them in a fixed order, which sets their index
        ' positions in Tables. It is called from the public constructor and from
        ' InitializeDerivedDataSet.
        Me.DataSetName = "ims25850AcSupGoodsReturnAdviseMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupGoodsReturnAdviseD = New AcSupGoodsReturnAdviseDDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseD)
        Me.tableAcSupGoodsReturnAdviseFile = New AcSupGoodsReturnAdviseFileDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseFile)
        Me.tableAcSupGoodsReturnAdviseM = New AcSupGoodsReturnAdviseMDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseM)
        Me.tableAcSupGoodsReturnAdviseDSerial = New AcSupGoodsReturnAdviseDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseDSerial)
        Me.tableAcPostingSupGoodsReturnAdvise = New AcPostingSupGoodsReturnAdviseDataTable()
        MyBase.Tables.Add(Me.tableAcPostingSupGoodsReturnAdvise)
        Me.tableAcSupGoodsReturnAdviseDBatch = New AcSupGoodsReturnAdviseDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseDBatch)
        Me.tableAcSupGoodsReturnAdviseDOpticalLens = New AcSupGoodsReturnAdviseDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseDOpticalLens)
        Me.tableAcSupGoodsReturnAdviseDOpticalContactLens = New AcSupGoodsReturnAdviseDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReturnAdviseDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseD() As Boolean
        ' Each private ShouldSerialize function returns false, so designer serialization skips the
        ' matching typed table property. The tables stay reachable through Tables and the typed
        ' properties.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingSupGoodsReturnAdvise() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReturnAdviseDOpticalContactLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind; additions are ignored. For example, after
        ' Tables.Remove("AcSupGoodsReturnAdviseFile") the field becomes Nothing, and so does the
        ' AcSupGoodsReturnAdviseFile property.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The method named in the XmlSchemaProvider attribute on this class. It builds a fresh
        ' instance just to read its namespace and schema. It returns a complex type made of a
        ' single xs:any in that namespace, and it makes sure the schema set xs holds this
        ' DataSet's schema.
        Dim ds As ims25850AcSupGoodsReturnAdviseMDM = New ims25850AcSupGoodsReturnAdviseMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema set may already hold schemas for the same target namespace. In that case each
        ' of them is compared with this one before deciding whether to add it.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This DataSet's schema is written once into s1. Every candidate schema is then
                ' written into s2 and compared with it byte by byte.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written, so bytes left over
                    ' from an earlier, longer schema cannot affect the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a quick filter. Both streams are rewound only
                    ' when the lengths are equal, for example 2048 and 2048; then the byte loop
                    ' runs.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop advances both streams one byte at a time and stops at the first
                        ' differing byte or at the end of s1. The loop body is empty because
                        ' ReadByte does the advancing.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The schema is already
                        ' in xs, so the type is returned without adding a duplicate. A mismatch at
                        ' byte 10 of 2048 leaves the position short of the length, and the next
                        ' candidate is tried.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every path out of the Try,
                ' including the early Return above.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, or when xs held nothing for this namespace.
        ' The schema is added so the returned xs:any type can be resolved against it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Each delegate here is the handler signature for one table's row-change events. It takes the
    ''' sender and the matching typed event object, such as AcSupGoodsReturnAdviseDRowChangeEvent
    ''' for the AcSupGoodsReturnAdviseD table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseFileRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseFileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseDSerialRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseDSerialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPostingSupGoodsReturnAdviseRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPostingSupGoodsReturnAdviseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseDBatchRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseDBatchRowChangeEvent)
    
    ''' <summary>
    ''' As with the other delegates, the parameter type binds these handlers to the
    ''' AcSupGoodsReturnAdviseDOpticalLens table's event object, so a handler for another table's
    ''' events cannot be attached here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseDOpticalLensRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseDOpticalLensRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupGoodsReturnAdviseDOpticalContactLensRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupGoodsReturnAdviseDOpticalContactLensRowChangeEvent)
End Class

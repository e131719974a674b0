' Holds an in-memory DataSet with six named tables (AcStockTransferD, AcStockTransferFile,
' AcStockTransferM, AcStockTransferDSerial, AcPostingStockTransfer, AcStockTransferDBatch), plus a
' nested typed table class that exposes the AcStockTransferD columns. The public constructor and
' InitializeDerivedDataSet build the fixed set of tables through InitClass. The deserialization
' constructor, ReadXmlSerializable and Clone instead copy or rebuild the tables by name. The
' private table fields are shared state that every typed accessor reads, so any path that replaces
' or removes tables must end in InitVars; SchemaChanged does this automatically on removals.
' GetSchemaSerializable and the shared GetTypedDataSetSchema supply the XML schema used when the
' set passes through XML serialization.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21150AcStockTransferMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21150AcStockTransferMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each field points at the typed table that is currently in the Tables collection under the
    ''' matching name. InitVars re-reads these fields. A field is Nothing when a deserialized schema
    ''' lacked that table.
    ''' </summary>
    Private tableAcStockTransferD As AcStockTransferDDataTable
    
    Private tableAcStockTransferFile As AcStockTransferFileDataTable
    
    Private tableAcStockTransferM As AcStockTransferMDataTable
    
    Private tableAcStockTransferDSerial As AcStockTransferDSerialDataTable
    
    Private tableAcPostingStockTransfer As AcPostingStockTransferDataTable
    
    Private tableAcStockTransferDBatch As AcStockTransferDBatchDataTable
    
    ''' <summary>
    ''' The mode is kept in this class so that the override below can report it. It starts as
    ''' IncludeSchema, so the schema is written next to the data, and on reading the deserialization
    ''' paths take their rebuild-by-name branch.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so that all six tables are added as one
        ' initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached only after InitClass, so the adds made there do not fire them.
        ' Any later removal of a table or relation reruns InitVars, so no field keeps pointing at
        ' a table that has left the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to build the structure itself, because the
        ' branches below either rebind tables or rebuild them from the stored schema.
        MyBase.New(info, context, false)
        ' For a binary-format payload only the fields are rebound. InitVars(False) skips each
        ' table's own InitVars, and the early Return skips the schema and data reading below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the XmlSchema key. It is read before the branch is
        ' chosen because both branches need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet so that each known
        ' table name can be wrapped in its typed class. A name absent from that schema simply
        ' leaves that table out and its field Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcStockTransferD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferDDataTable(ds.Tables("AcStockTransferD")))
            End If
            If (Not (ds.Tables("AcStockTransferFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferFileDataTable(ds.Tables("AcStockTransferFile")))
            End If
            If (Not (ds.Tables("AcStockTransferM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferMDataTable(ds.Tables("AcStockTransferM")))
            End If
            If (Not (ds.Tables("AcStockTransferDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferDSerialDataTable(ds.Tables("AcStockTransferDSerial")))
            End If
            If (Not (ds.Tables("AcPostingStockTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingStockTransferDataTable(ds.Tables("AcPostingStockTransfer")))
            End If
            If (Not (ds.Tables("AcStockTransferDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferDBatchDataTable(ds.Tables("AcStockTransferDBatch")))
            End If
            ' The dataset-level settings come from the serialized schema, because this path never
            ' ran the defaults in InitClass.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above carry only their names and table-level settings. Merge
            ' with MissingSchemaAction.Add supplies their columns, constraints and relations from
            ' the plain copy, and InitVars then binds the fields to the typed tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Any other mode reads the stored schema straight into this instance instead of
            ' rebuilding typed tables by name.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the structure exists, because GetSerializationData fills
        ' the tables that the branches above set up.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' The typed accessors return the cached fields instead of searching Tables. They therefore
    ''' reflect the last InitVars call, and they return Nothing for a table absent from a
    ''' deserialized schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockTransferD() As AcStockTransferDDataTable
        Get
            Return Me.tableAcStockTransferD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockTransferFile() As AcStockTransferFileDataTable
        Get
            Return Me.tableAcStockTransferFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockTransferM() As AcStockTransferMDataTable
        Get
            Return Me.tableAcStockTransferM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockTransferDSerial() As AcStockTransferDSerialDataTable
        Get
            Return Me.tableAcStockTransferDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingStockTransfer() As AcPostingStockTransferDataTable
        Get
            Return Me.tableAcPostingStockTransfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockTransferDBatch() As AcStockTransferDBatchDataTable
        Get
            Return Me.tableAcStockTransferDBatch
        End Get
    End Property
    
    ''' <summary>
    ''' The value lives in the private field rather than in the base class, which is why Clone
    ''' copies it by hand.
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
    ''' This property is shadowed only to hide it from designer serialization, and it returns the
    ''' same base collection. A table added through it is not seen by the typed fields until
    ''' InitVars runs, because adds do not trigger SchemaChanged.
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
    ''' Like Tables, this returns the base collection unchanged and is hidden only from designer
    ''' serialization.
    ''' </summary>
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
        ' Base-class construction paths call this method to build the structure. It runs InitClass
        ' the same way the public constructor does, but it attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces an instance of this type, so the cast holds. InitVars then binds
        ' the clone's fields to the tables now in its collection, and the serialization mode is
        ' copied because it sits in a field the base does not copy.
        Dim cln As ims21150AcStockTransferMDM = CType(MyBase.Clone,ims21150AcStockTransferMDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False here and in ShouldSerializeRelations keeps design-time serializers from
        ' writing the collections, since InitClass recreates them.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' This method runs when the set is read through XML serialization. With an embedded
        ' schema, Reset drops the current tables and relations so that typed tables can be rebuilt
        ' by name from the incoming document, mirroring the deserialization constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml reads both the schema and the rows into the plain DataSet, so the Merge
            ' below brings in data as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcStockTransferD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferDDataTable(ds.Tables("AcStockTransferD")))
            End If
            If (Not (ds.Tables("AcStockTransferFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferFileDataTable(ds.Tables("AcStockTransferFile")))
            End If
            If (Not (ds.Tables("AcStockTransferM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferMDataTable(ds.Tables("AcStockTransferM")))
            End If
            If (Not (ds.Tables("AcStockTransferDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferDSerialDataTable(ds.Tables("AcStockTransferDSerial")))
            End If
            If (Not (ds.Tables("AcPostingStockTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingStockTransferDataTable(ds.Tables("AcPostingStockTransfer")))
            End If
            If (Not (ds.Tables("AcStockTransferDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockTransferDBatchDataTable(ds.Tables("AcStockTransferDBatch")))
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
            ' Without an embedded schema, the document is read into the existing tables and the
            ' fields are refreshed afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is round-tripped through a memory stream because WriteXmlSchema produces XML
        ' text while the caller needs an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because writing leaves the position at the end, where the reader
        ' would find nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This overload rebinds the set's fields and also lets each present table run its own
        ' InitVars.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) yields Nothing when no table has that name, which is what leaves a field
        ' Nothing. A table with that name that is not of the typed class makes the CType throw
        ' InvalidCastException.
        Me.tableAcStockTransferD = CType(MyBase.Tables("AcStockTransferD"),AcStockTransferDDataTable)
        ' initTable is False only on the binary deserialization path, where each table's InitVars
        ' is skipped.
        If (initTable = true) Then
            If (Not (Me.tableAcStockTransferD) Is Nothing) Then
                Me.tableAcStockTransferD.InitVars
            End If
        End If
        Me.tableAcStockTransferFile = CType(MyBase.Tables("AcStockTransferFile"),AcStockTransferFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockTransferFile) Is Nothing) Then
                Me.tableAcStockTransferFile.InitVars
            End If
        End If
        Me.tableAcStockTransferM = CType(MyBase.Tables("AcStockTransferM"),AcStockTransferMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockTransferM) Is Nothing) Then
                Me.tableAcStockTransferM.InitVars
            End If
        End If
        Me.tableAcStockTransferDSerial = CType(MyBase.Tables("AcStockTransferDSerial"),AcStockTransferDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockTransferDSerial) Is Nothing) Then
                Me.tableAcStockTransferDSerial.InitVars
            End If
        End If
        Me.tableAcPostingStockTransfer = CType(MyBase.Tables("AcPostingStockTransfer"),AcPostingStockTransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingStockTransfer) Is Nothing) Then
                Me.tableAcPostingStockTransfer.InitVars
            End If
        End If
        Me.tableAcStockTransferDBatch = CType(MyBase.Tables("AcStockTransferDBatch"),AcStockTransferDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockTransferDBatch) Is Nothing) Then
                Me.tableAcStockTransferDBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' These are the defaults the constructors start from. Deserialization and
        ' ReadXmlSerializable overwrite them from the incoming schema.
        Me.DataSetName = "ims21150AcStockTransferMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' This assigns the same value as the field initializer, through the overridden property.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created with its fixed name and added at once. Those names must match the
        ' strings that InitVars and both deserialization paths look up.
        Me.tableAcStockTransferD = New AcStockTransferDDataTable()
        MyBase.Tables.Add(Me.tableAcStockTransferD)
        Me.tableAcStockTransferFile = New AcStockTransferFileDataTable()
        MyBase.Tables.Add(Me.tableAcStockTransferFile)
        Me.tableAcStockTransferM = New AcStockTransferMDataTable()
        MyBase.Tables.Add(Me.tableAcStockTransferM)
        Me.tableAcStockTransferDSerial = New AcStockTransferDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcStockTransferDSerial)
        Me.tableAcPostingStockTransfer = New AcPostingStockTransferDataTable()
        MyBase.Tables.Add(Me.tableAcPostingStockTransfer)
        Me.tableAcStockTransferDBatch = New AcStockTransferDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcStockTransferDBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockTransferD() As Boolean
        ' Each per-table ShouldSerialize method returns False so that designers do not persist the
        ' table properties as values.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockTransferFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockTransferM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockTransferDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingStockTransfer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockTransferDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. A removed table would leave a field pointing outside the set,
        ' whereas an added table is picked up only by the explicit InitVars calls elsewhere.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema. The returned type is a
        ' sequence holding one xs:any in that namespace, so the table layout lives in the schema
        ' added to xs rather than in the type itself.
        Dim ds As ims21150AcStockTransferMDM = New ims21150AcStockTransferMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for that namespace, each one is written out and compared
        ' with this schema. A match returns without adding a second copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate, so it is truncated before each write.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter. For example, 1200 bytes
                    ' against 1180 skips the byte loop entirely, while equal lengths rewind both
                    ' streams and read them in step.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the end of s1 or at the first pair of bytes that
                        ' differ. The position check below then decides whether the schema counts
                        ' as already present.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when the namespace was absent from xs or when no candidate compared
        ' equal.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcStockTransferDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockTransferDRow)
        

        ''' <summary>
        ''' A typed table whose rows are AcStockTransferDRow. This constructor creates the empty
        ''' table under the name AcStockTransferD, which the outer set's InitVars and
        ''' deserialization code look up, and runs InitClass between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStockTransferD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when they differ from the owning
            ' set's values, so matching values stay inherited from whichever set this table joins.
            ' Locales are compared by their culture names.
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
            ' The base constructor restores the table from the serialized payload, and InitVars
            ' then binds the column fields to it.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return cached DataColumn fields, which avoids a name lookup on each
        ''' access. They reflect whatever the table's InitVars last bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockTransferDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockTransferDID
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockTransferMID is a plain column here, because the outer set's InitClass creates no
        ''' DataRelation linking this table to AcStockTransferM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockTransferMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockTransferMID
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
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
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
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemUnitCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemUnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemTotalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark2
            End Get
        End Property
        
    End Class
    
End Class

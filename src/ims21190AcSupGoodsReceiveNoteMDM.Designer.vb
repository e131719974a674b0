Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21190AcSupGoodsReceiveNoteMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSupGoodsReceiveNoteD As AcSupGoodsReceiveNoteDDataTable
    
    Private tableAcSupGoodsReceiveNoteFile As AcSupGoodsReceiveNoteFileDataTable
    
    Private tableAcSupGoodsReceiveNoteM As AcSupGoodsReceiveNoteMDataTable
    
    Private tableAcSupGoodsReceiveNoteDSerial As AcSupGoodsReceiveNoteDSerialDataTable
    
    Private tableAcPostingSupGoodsReceiveNote As AcPostingSupGoodsReceiveNoteDataTable
    
    Private tableAcSupGoodsReceiveNoteAdvanceCostM As AcSupGoodsReceiveNoteAdvanceCostMDataTable
    
    Private tableAcSupGoodsReceiveNoteAdvanceCostD As AcSupGoodsReceiveNoteAdvanceCostDDataTable
    
    Private tableAcSupGoodsReceiveNoteDBatch As AcSupGoodsReceiveNoteDBatchDataTable
    
    Private tableAcSupGoodsReceiveNoteDOpticalLens As AcSupGoodsReceiveNoteDOpticalLensDataTable
    
    Private tableAcSupGoodsReceiveNoteDOpticalContactLens As AcSupGoodsReceiveNoteDOpticalContactLensDataTable
    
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
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcSupGoodsReceiveNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDDataTable(ds.Tables("AcSupGoodsReceiveNoteD")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteFileDataTable(ds.Tables("AcSupGoodsReceiveNoteFile")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteMDataTable(ds.Tables("AcSupGoodsReceiveNoteM")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDSerialDataTable(ds.Tables("AcSupGoodsReceiveNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupGoodsReceiveNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupGoodsReceiveNoteDataTable(ds.Tables("AcPostingSupGoodsReceiveNote")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteAdvanceCostMDataTable(ds.Tables("AcSupGoodsReceiveNoteAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteAdvanceCostDDataTable(ds.Tables("AcSupGoodsReceiveNoteAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDBatchDataTable(ds.Tables("AcSupGoodsReceiveNoteDBatch")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDOpticalLensDataTable(ds.Tables("AcSupGoodsReceiveNoteDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDOpticalContactLensDataTable(ds.Tables("AcSupGoodsReceiveNoteDOpticalContactLens")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteD() As AcSupGoodsReceiveNoteDDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteFile() As AcSupGoodsReceiveNoteFileDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteM() As AcSupGoodsReceiveNoteMDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteDSerial() As AcSupGoodsReceiveNoteDSerialDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingSupGoodsReceiveNote() As AcPostingSupGoodsReceiveNoteDataTable
        Get
            Return Me.tableAcPostingSupGoodsReceiveNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteAdvanceCostM() As AcSupGoodsReceiveNoteAdvanceCostMDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteAdvanceCostM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteAdvanceCostD() As AcSupGoodsReceiveNoteAdvanceCostDDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteAdvanceCostD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteDBatch() As AcSupGoodsReceiveNoteDBatchDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteDOpticalLens() As AcSupGoodsReceiveNoteDOpticalLensDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupGoodsReceiveNoteDOpticalContactLens() As AcSupGoodsReceiveNoteDOpticalContactLensDataTable
        Get
            Return Me.tableAcSupGoodsReceiveNoteDOpticalContactLens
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
        Dim cln As ims21190AcSupGoodsReceiveNoteMDM = CType(MyBase.Clone,ims21190AcSupGoodsReceiveNoteMDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcSupGoodsReceiveNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDDataTable(ds.Tables("AcSupGoodsReceiveNoteD")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteFileDataTable(ds.Tables("AcSupGoodsReceiveNoteFile")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteMDataTable(ds.Tables("AcSupGoodsReceiveNoteM")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDSerialDataTable(ds.Tables("AcSupGoodsReceiveNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupGoodsReceiveNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupGoodsReceiveNoteDataTable(ds.Tables("AcPostingSupGoodsReceiveNote")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteAdvanceCostMDataTable(ds.Tables("AcSupGoodsReceiveNoteAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteAdvanceCostDDataTable(ds.Tables("AcSupGoodsReceiveNoteAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDBatchDataTable(ds.Tables("AcSupGoodsReceiveNoteDBatch")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDOpticalLensDataTable(ds.Tables("AcSupGoodsReceiveNoteDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupGoodsReceiveNoteDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupGoodsReceiveNoteDOpticalContactLensDataTable(ds.Tables("AcSupGoodsReceiveNoteDOpticalContactLens")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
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
        Me.tableAcSupGoodsReceiveNoteD = CType(MyBase.Tables("AcSupGoodsReceiveNoteD"),AcSupGoodsReceiveNoteDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteD) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteD.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteFile = CType(MyBase.Tables("AcSupGoodsReceiveNoteFile"),AcSupGoodsReceiveNoteFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteFile) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteFile.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteM = CType(MyBase.Tables("AcSupGoodsReceiveNoteM"),AcSupGoodsReceiveNoteMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteM) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteM.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteDSerial = CType(MyBase.Tables("AcSupGoodsReceiveNoteDSerial"),AcSupGoodsReceiveNoteDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteDSerial) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteDSerial.InitVars
            End If
        End If
        Me.tableAcPostingSupGoodsReceiveNote = CType(MyBase.Tables("AcPostingSupGoodsReceiveNote"),AcPostingSupGoodsReceiveNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingSupGoodsReceiveNote) Is Nothing) Then
                Me.tableAcPostingSupGoodsReceiveNote.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteAdvanceCostM = CType(MyBase.Tables("AcSupGoodsReceiveNoteAdvanceCostM"),AcSupGoodsReceiveNoteAdvanceCostMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteAdvanceCostM) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteAdvanceCostM.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteAdvanceCostD = CType(MyBase.Tables("AcSupGoodsReceiveNoteAdvanceCostD"),AcSupGoodsReceiveNoteAdvanceCostDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteAdvanceCostD) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteAdvanceCostD.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteDBatch = CType(MyBase.Tables("AcSupGoodsReceiveNoteDBatch"),AcSupGoodsReceiveNoteDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteDBatch) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteDBatch.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteDOpticalLens = CType(MyBase.Tables("AcSupGoodsReceiveNoteDOpticalLens"),AcSupGoodsReceiveNoteDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteDOpticalLens) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteDOpticalLens.InitVars
            End If
        End If
        Me.tableAcSupGoodsReceiveNoteDOpticalContactLens = CType(MyBase.Tables("AcSupGoodsReceiveNoteDOpticalContactLens"),AcSupGoodsReceiveNoteDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupGoodsReceiveNoteDOpticalContactLens) Is Nothing) Then
                Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21190AcSupGoodsReceiveNoteMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupGoodsReceiveNoteD = New AcSupGoodsReceiveNoteDDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteD)
        Me.tableAcSupGoodsReceiveNoteFile = New AcSupGoodsReceiveNoteFileDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteFile)
        Me.tableAcSupGoodsReceiveNoteM = New AcSupGoodsReceiveNoteMDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteM)
        Me.tableAcSupGoodsReceiveNoteDSerial = New AcSupGoodsReceiveNoteDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteDSerial)
        Me.tableAcPostingSupGoodsReceiveNote = New AcPostingSupGoodsReceiveNoteDataTable()
        MyBase.Tables.Add(Me.tableAcPostingSupGoodsReceiveNote)
        Me.tableAcSupGoodsReceiveNoteAdvanceCostM = New AcSupGoodsReceiveNoteAdvanceCostMDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteAdvanceCostM)
        Me.tableAcSupGoodsReceiveNoteAdvanceCostD = New AcSupGoodsReceiveNoteAdvanceCostDDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteAdvanceCostD)
        Me.tableAcSupGoodsReceiveNoteDBatch = New AcSupGoodsReceiveNoteDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteDBatch)
        Me.tableAcSupGoodsReceiveNoteDOpticalLens = New AcSupGoodsReceiveNoteDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteDOpticalLens)
        Me.tableAcSupGoodsReceiveNoteDOpticalContactLens = New AcSupGoodsReceiveNoteDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReceiveNoteD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReceiveNoteFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReceiveNoteM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReceiveNoteDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingSupGoodsReceiveNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReceiveNoteAdvanceCostM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupGoodsReceiveNoteAdvanceCostD() As Boolean
        Return false
    End Function
    
End Class

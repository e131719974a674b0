Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21220AcSupCreditNoteMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSupCreditNoteD As AcSupCreditNoteDDataTable
    
    Private tableAcSupCreditNoteFile As AcSupCreditNoteFileDataTable
    
    Private tableAcSupCreditNoteM As AcSupCreditNoteMDataTable
    
    Private tableAcSupCreditNoteAs As AcSupCreditNoteAsDataTable
    
    Private tableAcSupCreditNoteDSerial As AcSupCreditNoteDSerialDataTable
    
    Private tableAcPostingSupCreditNote As AcPostingSupCreditNoteDataTable
    
    Private tableAcSupCreditNoteAdvanceCostD As AcSupCreditNoteAdvanceCostDDataTable
    
    Private tableAcSupCreditNoteAdvanceCostM As AcSupCreditNoteAdvanceCostMDataTable
    
    Private tableAcSupCreditNoteDBatch As AcSupCreditNoteDBatchDataTable
    
    Private tableAcSupCreditNoteDOpticalLens As AcSupCreditNoteDOpticalLensDataTable
    
    Private tableAcSupCreditNoteDOpticalContactLens As AcSupCreditNoteDOpticalContactLensDataTable
    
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
            If (Not (ds.Tables("AcSupCreditNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDDataTable(ds.Tables("AcSupCreditNoteD")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteFileDataTable(ds.Tables("AcSupCreditNoteFile")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteMDataTable(ds.Tables("AcSupCreditNoteM")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteAsDataTable(ds.Tables("AcSupCreditNoteAs")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDSerialDataTable(ds.Tables("AcSupCreditNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupCreditNoteDataTable(ds.Tables("AcPostingSupCreditNote")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteAdvanceCostDDataTable(ds.Tables("AcSupCreditNoteAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteAdvanceCostMDataTable(ds.Tables("AcSupCreditNoteAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDBatchDataTable(ds.Tables("AcSupCreditNoteDBatch")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDOpticalLensDataTable(ds.Tables("AcSupCreditNoteDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDOpticalContactLensDataTable(ds.Tables("AcSupCreditNoteDOpticalContactLens")))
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
    Public ReadOnly Property AcSupCreditNoteD() As AcSupCreditNoteDDataTable
        Get
            Return Me.tableAcSupCreditNoteD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteFile() As AcSupCreditNoteFileDataTable
        Get
            Return Me.tableAcSupCreditNoteFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteM() As AcSupCreditNoteMDataTable
        Get
            Return Me.tableAcSupCreditNoteM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteAs() As AcSupCreditNoteAsDataTable
        Get
            Return Me.tableAcSupCreditNoteAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteDSerial() As AcSupCreditNoteDSerialDataTable
        Get
            Return Me.tableAcSupCreditNoteDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingSupCreditNote() As AcPostingSupCreditNoteDataTable
        Get
            Return Me.tableAcPostingSupCreditNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteAdvanceCostD() As AcSupCreditNoteAdvanceCostDDataTable
        Get
            Return Me.tableAcSupCreditNoteAdvanceCostD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteAdvanceCostM() As AcSupCreditNoteAdvanceCostMDataTable
        Get
            Return Me.tableAcSupCreditNoteAdvanceCostM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteDBatch() As AcSupCreditNoteDBatchDataTable
        Get
            Return Me.tableAcSupCreditNoteDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteDOpticalLens() As AcSupCreditNoteDOpticalLensDataTable
        Get
            Return Me.tableAcSupCreditNoteDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupCreditNoteDOpticalContactLens() As AcSupCreditNoteDOpticalContactLensDataTable
        Get
            Return Me.tableAcSupCreditNoteDOpticalContactLens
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
        Dim cln As ims21220AcSupCreditNoteMDM = CType(MyBase.Clone,ims21220AcSupCreditNoteMDM)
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
            If (Not (ds.Tables("AcSupCreditNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDDataTable(ds.Tables("AcSupCreditNoteD")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteFileDataTable(ds.Tables("AcSupCreditNoteFile")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteMDataTable(ds.Tables("AcSupCreditNoteM")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteAsDataTable(ds.Tables("AcSupCreditNoteAs")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDSerialDataTable(ds.Tables("AcSupCreditNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupCreditNoteDataTable(ds.Tables("AcPostingSupCreditNote")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteAdvanceCostDDataTable(ds.Tables("AcSupCreditNoteAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteAdvanceCostMDataTable(ds.Tables("AcSupCreditNoteAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDBatchDataTable(ds.Tables("AcSupCreditNoteDBatch")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDOpticalLensDataTable(ds.Tables("AcSupCreditNoteDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupCreditNoteDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupCreditNoteDOpticalContactLensDataTable(ds.Tables("AcSupCreditNoteDOpticalContactLens")))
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
        Me.tableAcSupCreditNoteD = CType(MyBase.Tables("AcSupCreditNoteD"),AcSupCreditNoteDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteD) Is Nothing) Then
                Me.tableAcSupCreditNoteD.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteFile = CType(MyBase.Tables("AcSupCreditNoteFile"),AcSupCreditNoteFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteFile) Is Nothing) Then
                Me.tableAcSupCreditNoteFile.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteM = CType(MyBase.Tables("AcSupCreditNoteM"),AcSupCreditNoteMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteM) Is Nothing) Then
                Me.tableAcSupCreditNoteM.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteAs = CType(MyBase.Tables("AcSupCreditNoteAs"),AcSupCreditNoteAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteAs) Is Nothing) Then
                Me.tableAcSupCreditNoteAs.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteDSerial = CType(MyBase.Tables("AcSupCreditNoteDSerial"),AcSupCreditNoteDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteDSerial) Is Nothing) Then
                Me.tableAcSupCreditNoteDSerial.InitVars
            End If
        End If
        Me.tableAcPostingSupCreditNote = CType(MyBase.Tables("AcPostingSupCreditNote"),AcPostingSupCreditNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingSupCreditNote) Is Nothing) Then
                Me.tableAcPostingSupCreditNote.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteAdvanceCostD = CType(MyBase.Tables("AcSupCreditNoteAdvanceCostD"),AcSupCreditNoteAdvanceCostDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteAdvanceCostD) Is Nothing) Then
                Me.tableAcSupCreditNoteAdvanceCostD.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteAdvanceCostM = CType(MyBase.Tables("AcSupCreditNoteAdvanceCostM"),AcSupCreditNoteAdvanceCostMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteAdvanceCostM) Is Nothing) Then
                Me.tableAcSupCreditNoteAdvanceCostM.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteDBatch = CType(MyBase.Tables("AcSupCreditNoteDBatch"),AcSupCreditNoteDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteDBatch) Is Nothing) Then
                Me.tableAcSupCreditNoteDBatch.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteDOpticalLens = CType(MyBase.Tables("AcSupCreditNoteDOpticalLens"),AcSupCreditNoteDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteDOpticalLens) Is Nothing) Then
                Me.tableAcSupCreditNoteDOpticalLens.InitVars
            End If
        End If
        Me.tableAcSupCreditNoteDOpticalContactLens = CType(MyBase.Tables("AcSupCreditNoteDOpticalContactLens"),AcSupCreditNoteDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupCreditNoteDOpticalContactLens) Is Nothing) Then
                Me.tableAcSupCreditNoteDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21220AcSupCreditNoteMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupCreditNoteD = New AcSupCreditNoteDDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteD)
        Me.tableAcSupCreditNoteFile = New AcSupCreditNoteFileDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteFile)
        Me.tableAcSupCreditNoteM = New AcSupCreditNoteMDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteM)
        Me.tableAcSupCreditNoteAs = New AcSupCreditNoteAsDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteAs)
        Me.tableAcSupCreditNoteDSerial = New AcSupCreditNoteDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteDSerial)
        Me.tableAcPostingSupCreditNote = New AcPostingSupCreditNoteDataTable()
        MyBase.Tables.Add(Me.tableAcPostingSupCreditNote)
        Me.tableAcSupCreditNoteAdvanceCostD = New AcSupCreditNoteAdvanceCostDDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteAdvanceCostD)
        Me.tableAcSupCreditNoteAdvanceCostM = New AcSupCreditNoteAdvanceCostMDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteAdvanceCostM)
        Me.tableAcSupCreditNoteDBatch = New AcSupCreditNoteDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteDBatch)
        Me.tableAcSupCreditNoteDOpticalLens = New AcSupCreditNoteDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteDOpticalLens)
        Me.tableAcSupCreditNoteDOpticalContactLens = New AcSupCreditNoteDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupCreditNoteDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingSupCreditNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteAdvanceCostD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteAdvanceCostM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupCreditNoteDOpticalContactLens() As Boolean
        Return false
    End Function
    
End Class

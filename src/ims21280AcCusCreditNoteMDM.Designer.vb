Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21280AcCusCreditNoteMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21280AcCusCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusCreditNoteD As AcCusCreditNoteDDataTable
    
    Private tableAcCusCreditNoteFile As AcCusCreditNoteFileDataTable
    
    Private tableAcCusCreditNoteM As AcCusCreditNoteMDataTable
    
    Private tableAcCusCreditNoteAs As AcCusCreditNoteAsDataTable
    
    Private tableAcCusCreditNoteMemberPoint As AcCusCreditNoteMemberPointDataTable
    
    Private tableAcCusCreditNoteDSerial As AcCusCreditNoteDSerialDataTable
    
    Private tableAcPostingCusCreditNote As AcPostingCusCreditNoteDataTable
    
    Private tableAcCusCreditNoteDBatch As AcCusCreditNoteDBatchDataTable
    
    Private tableAcCusCreditNoteDOpticalLens As AcCusCreditNoteDOpticalLensDataTable
    
    Private tableAcCusCreditNoteDOpticalContactLens As AcCusCreditNoteDOpticalContactLensDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcCusCreditNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDDataTable(ds.Tables("AcCusCreditNoteD")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteFileDataTable(ds.Tables("AcCusCreditNoteFile")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteMDataTable(ds.Tables("AcCusCreditNoteM")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteAsDataTable(ds.Tables("AcCusCreditNoteAs")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteMemberPointDataTable(ds.Tables("AcCusCreditNoteMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDSerialDataTable(ds.Tables("AcCusCreditNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusCreditNoteDataTable(ds.Tables("AcPostingCusCreditNote")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDBatchDataTable(ds.Tables("AcCusCreditNoteDBatch")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDOpticalLensDataTable(ds.Tables("AcCusCreditNoteDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDOpticalContactLensDataTable(ds.Tables("AcCusCreditNoteDOpticalContactLens")))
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
    Public ReadOnly Property AcCusCreditNoteD() As AcCusCreditNoteDDataTable
        Get
            Return Me.tableAcCusCreditNoteD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteFile() As AcCusCreditNoteFileDataTable
        Get
            Return Me.tableAcCusCreditNoteFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteM() As AcCusCreditNoteMDataTable
        Get
            Return Me.tableAcCusCreditNoteM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteAs() As AcCusCreditNoteAsDataTable
        Get
            Return Me.tableAcCusCreditNoteAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteMemberPoint() As AcCusCreditNoteMemberPointDataTable
        Get
            Return Me.tableAcCusCreditNoteMemberPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteDSerial() As AcCusCreditNoteDSerialDataTable
        Get
            Return Me.tableAcCusCreditNoteDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusCreditNote() As AcPostingCusCreditNoteDataTable
        Get
            Return Me.tableAcPostingCusCreditNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteDBatch() As AcCusCreditNoteDBatchDataTable
        Get
            Return Me.tableAcCusCreditNoteDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteDOpticalLens() As AcCusCreditNoteDOpticalLensDataTable
        Get
            Return Me.tableAcCusCreditNoteDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusCreditNoteDOpticalContactLens() As AcCusCreditNoteDOpticalContactLensDataTable
        Get
            Return Me.tableAcCusCreditNoteDOpticalContactLens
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
        Dim cln As ims21280AcCusCreditNoteMDM = CType(MyBase.Clone,ims21280AcCusCreditNoteMDM)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcCusCreditNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDDataTable(ds.Tables("AcCusCreditNoteD")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteFileDataTable(ds.Tables("AcCusCreditNoteFile")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteMDataTable(ds.Tables("AcCusCreditNoteM")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteAsDataTable(ds.Tables("AcCusCreditNoteAs")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteMemberPointDataTable(ds.Tables("AcCusCreditNoteMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDSerialDataTable(ds.Tables("AcCusCreditNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusCreditNoteDataTable(ds.Tables("AcPostingCusCreditNote")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDBatchDataTable(ds.Tables("AcCusCreditNoteDBatch")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDOpticalLensDataTable(ds.Tables("AcCusCreditNoteDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusCreditNoteDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusCreditNoteDOpticalContactLensDataTable(ds.Tables("AcCusCreditNoteDOpticalContactLens")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableAcCusCreditNoteD = CType(MyBase.Tables("AcCusCreditNoteD"),AcCusCreditNoteDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteD) Is Nothing) Then
                Me.tableAcCusCreditNoteD.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteFile = CType(MyBase.Tables("AcCusCreditNoteFile"),AcCusCreditNoteFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteFile) Is Nothing) Then
                Me.tableAcCusCreditNoteFile.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteM = CType(MyBase.Tables("AcCusCreditNoteM"),AcCusCreditNoteMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteM) Is Nothing) Then
                Me.tableAcCusCreditNoteM.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteAs = CType(MyBase.Tables("AcCusCreditNoteAs"),AcCusCreditNoteAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteAs) Is Nothing) Then
                Me.tableAcCusCreditNoteAs.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteMemberPoint = CType(MyBase.Tables("AcCusCreditNoteMemberPoint"),AcCusCreditNoteMemberPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteMemberPoint) Is Nothing) Then
                Me.tableAcCusCreditNoteMemberPoint.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteDSerial = CType(MyBase.Tables("AcCusCreditNoteDSerial"),AcCusCreditNoteDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteDSerial) Is Nothing) Then
                Me.tableAcCusCreditNoteDSerial.InitVars
            End If
        End If
        Me.tableAcPostingCusCreditNote = CType(MyBase.Tables("AcPostingCusCreditNote"),AcPostingCusCreditNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusCreditNote) Is Nothing) Then
                Me.tableAcPostingCusCreditNote.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteDBatch = CType(MyBase.Tables("AcCusCreditNoteDBatch"),AcCusCreditNoteDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteDBatch) Is Nothing) Then
                Me.tableAcCusCreditNoteDBatch.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteDOpticalLens = CType(MyBase.Tables("AcCusCreditNoteDOpticalLens"),AcCusCreditNoteDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteDOpticalLens) Is Nothing) Then
                Me.tableAcCusCreditNoteDOpticalLens.InitVars
            End If
        End If
        Me.tableAcCusCreditNoteDOpticalContactLens = CType(MyBase.Tables("AcCusCreditNoteDOpticalContactLens"),AcCusCreditNoteDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusCreditNoteDOpticalContactLens) Is Nothing) Then
                Me.tableAcCusCreditNoteDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21280AcCusCreditNoteMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusCreditNoteD = New AcCusCreditNoteDDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteD)
        Me.tableAcCusCreditNoteFile = New AcCusCreditNoteFileDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteFile)
        Me.tableAcCusCreditNoteM = New AcCusCreditNoteMDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteM)
        Me.tableAcCusCreditNoteAs = New AcCusCreditNoteAsDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteAs)
        Me.tableAcCusCreditNoteMemberPoint = New AcCusCreditNoteMemberPointDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteMemberPoint)
        Me.tableAcCusCreditNoteDSerial = New AcCusCreditNoteDSerialDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteDSerial)
        Me.tableAcPostingCusCreditNote = New AcPostingCusCreditNoteDataTable
        MyBase.Tables.Add(Me.tableAcPostingCusCreditNote)
        Me.tableAcCusCreditNoteDBatch = New AcCusCreditNoteDBatchDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteDBatch)
        Me.tableAcCusCreditNoteDOpticalLens = New AcCusCreditNoteDOpticalLensDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteDOpticalLens)
        Me.tableAcCusCreditNoteDOpticalContactLens = New AcCusCreditNoteDOpticalContactLensDataTable
        MyBase.Tables.Add(Me.tableAcCusCreditNoteDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteMemberPoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusCreditNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusCreditNoteDOpticalContactLens() As Boolean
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
        Dim ds As ims21280AcCusCreditNoteMDM = New ims21280AcCusCreditNoteMDM
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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

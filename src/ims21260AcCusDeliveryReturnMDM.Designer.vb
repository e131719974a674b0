'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21260AcCusDeliveryReturnMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21260AcCusDeliveryReturnMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusDeliveryReturnD As AcCusDeliveryReturnDDataTable
    
    Private tableAcCusDeliveryReturnFile As AcCusDeliveryReturnFileDataTable
    
    Private tableAcCusDeliveryReturnM As AcCusDeliveryReturnMDataTable
    
    Private tableAcCusDeliveryReturnDSerial As AcCusDeliveryReturnDSerialDataTable
    
    Private tableAcPostingCusDeliveryReturn As AcPostingCusDeliveryReturnDataTable
    
    Private tableAcCusDeliveryReturnDBatch As AcCusDeliveryReturnDBatchDataTable
    
    Private tableAcCusDeliveryReturnDOpticalLens As AcCusDeliveryReturnDOpticalLensDataTable
    
    Private tableAcCusDeliveryReturnDOpticalContactLens As AcCusDeliveryReturnDOpticalContactLensDataTable
    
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
            If (Not (ds.Tables("AcCusDeliveryReturnD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDDataTable(ds.Tables("AcCusDeliveryReturnD")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnFileDataTable(ds.Tables("AcCusDeliveryReturnFile")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnMDataTable(ds.Tables("AcCusDeliveryReturnM")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDSerialDataTable(ds.Tables("AcCusDeliveryReturnDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusDeliveryReturn")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusDeliveryReturnDataTable(ds.Tables("AcPostingCusDeliveryReturn")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDBatchDataTable(ds.Tables("AcCusDeliveryReturnDBatch")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDOpticalLensDataTable(ds.Tables("AcCusDeliveryReturnDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDOpticalContactLensDataTable(ds.Tables("AcCusDeliveryReturnDOpticalContactLens")))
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
    Public ReadOnly Property AcCusDeliveryReturnD() As AcCusDeliveryReturnDDataTable
        Get
            Return Me.tableAcCusDeliveryReturnD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryReturnFile() As AcCusDeliveryReturnFileDataTable
        Get
            Return Me.tableAcCusDeliveryReturnFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryReturnM() As AcCusDeliveryReturnMDataTable
        Get
            Return Me.tableAcCusDeliveryReturnM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryReturnDSerial() As AcCusDeliveryReturnDSerialDataTable
        Get
            Return Me.tableAcCusDeliveryReturnDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusDeliveryReturn() As AcPostingCusDeliveryReturnDataTable
        Get
            Return Me.tableAcPostingCusDeliveryReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryReturnDBatch() As AcCusDeliveryReturnDBatchDataTable
        Get
            Return Me.tableAcCusDeliveryReturnDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryReturnDOpticalLens() As AcCusDeliveryReturnDOpticalLensDataTable
        Get
            Return Me.tableAcCusDeliveryReturnDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryReturnDOpticalContactLens() As AcCusDeliveryReturnDOpticalContactLensDataTable
        Get
            Return Me.tableAcCusDeliveryReturnDOpticalContactLens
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
        Dim cln As ims21260AcCusDeliveryReturnMDM = CType(MyBase.Clone,ims21260AcCusDeliveryReturnMDM)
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
            If (Not (ds.Tables("AcCusDeliveryReturnD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDDataTable(ds.Tables("AcCusDeliveryReturnD")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnFileDataTable(ds.Tables("AcCusDeliveryReturnFile")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnMDataTable(ds.Tables("AcCusDeliveryReturnM")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDSerialDataTable(ds.Tables("AcCusDeliveryReturnDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusDeliveryReturn")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusDeliveryReturnDataTable(ds.Tables("AcPostingCusDeliveryReturn")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDBatchDataTable(ds.Tables("AcCusDeliveryReturnDBatch")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDOpticalLensDataTable(ds.Tables("AcCusDeliveryReturnDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusDeliveryReturnDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryReturnDOpticalContactLensDataTable(ds.Tables("AcCusDeliveryReturnDOpticalContactLens")))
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
        Me.tableAcCusDeliveryReturnD = CType(MyBase.Tables("AcCusDeliveryReturnD"),AcCusDeliveryReturnDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnD) Is Nothing) Then
                Me.tableAcCusDeliveryReturnD.InitVars
            End If
        End If
        Me.tableAcCusDeliveryReturnFile = CType(MyBase.Tables("AcCusDeliveryReturnFile"),AcCusDeliveryReturnFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnFile) Is Nothing) Then
                Me.tableAcCusDeliveryReturnFile.InitVars
            End If
        End If
        Me.tableAcCusDeliveryReturnM = CType(MyBase.Tables("AcCusDeliveryReturnM"),AcCusDeliveryReturnMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnM) Is Nothing) Then
                Me.tableAcCusDeliveryReturnM.InitVars
            End If
        End If
        Me.tableAcCusDeliveryReturnDSerial = CType(MyBase.Tables("AcCusDeliveryReturnDSerial"),AcCusDeliveryReturnDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnDSerial) Is Nothing) Then
                Me.tableAcCusDeliveryReturnDSerial.InitVars
            End If
        End If
        Me.tableAcPostingCusDeliveryReturn = CType(MyBase.Tables("AcPostingCusDeliveryReturn"),AcPostingCusDeliveryReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusDeliveryReturn) Is Nothing) Then
                Me.tableAcPostingCusDeliveryReturn.InitVars
            End If
        End If
        Me.tableAcCusDeliveryReturnDBatch = CType(MyBase.Tables("AcCusDeliveryReturnDBatch"),AcCusDeliveryReturnDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnDBatch) Is Nothing) Then
                Me.tableAcCusDeliveryReturnDBatch.InitVars
            End If
        End If
        Me.tableAcCusDeliveryReturnDOpticalLens = CType(MyBase.Tables("AcCusDeliveryReturnDOpticalLens"),AcCusDeliveryReturnDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnDOpticalLens) Is Nothing) Then
                Me.tableAcCusDeliveryReturnDOpticalLens.InitVars
            End If
        End If
        Me.tableAcCusDeliveryReturnDOpticalContactLens = CType(MyBase.Tables("AcCusDeliveryReturnDOpticalContactLens"),AcCusDeliveryReturnDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryReturnDOpticalContactLens) Is Nothing) Then
                Me.tableAcCusDeliveryReturnDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21260AcCusDeliveryReturnMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusDeliveryReturnD = New AcCusDeliveryReturnDDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnD)
        Me.tableAcCusDeliveryReturnFile = New AcCusDeliveryReturnFileDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnFile)
        Me.tableAcCusDeliveryReturnM = New AcCusDeliveryReturnMDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnM)
        Me.tableAcCusDeliveryReturnDSerial = New AcCusDeliveryReturnDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnDSerial)
        Me.tableAcPostingCusDeliveryReturn = New AcPostingCusDeliveryReturnDataTable()
        MyBase.Tables.Add(Me.tableAcPostingCusDeliveryReturn)
        Me.tableAcCusDeliveryReturnDBatch = New AcCusDeliveryReturnDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnDBatch)
        Me.tableAcCusDeliveryReturnDOpticalLens = New AcCusDeliveryReturnDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnDOpticalLens)
        Me.tableAcCusDeliveryReturnDOpticalContactLens = New AcCusDeliveryReturnDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryReturnDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusDeliveryReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryReturnDOpticalContactLens() As Boolean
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
        Dim ds As ims21260AcCusDeliveryReturnMDM = New ims21260AcCusDeliveryReturnMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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

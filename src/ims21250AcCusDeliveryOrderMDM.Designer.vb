Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21250AcCusDeliveryOrderMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21250AcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusDeliveryOrderD As AcCusDeliveryOrderDDataTable
    
    Private tableAcCusDeliveryOrderFile As AcCusDeliveryOrderFileDataTable
    
    Private tableAcCusDeliveryOrderM As AcCusDeliveryOrderMDataTable
    
    Private tableAcCusDeliveryOrderDSerial As AcCusDeliveryOrderDSerialDataTable
    
    Private tableAcCusDeliveryOrderDBOM As AcCusDeliveryOrderDBOMDataTable
    
    Private tableAcPostingCusDeliveryOrder As AcPostingCusDeliveryOrderDataTable
    
    Private tableAcCusDeliveryOrderDBatch As AcCusDeliveryOrderDBatchDataTable
    
    Private tableAcCusDeliveryOrderDOpticalLens As AcCusDeliveryOrderDOpticalLensDataTable
    
    Private tableAcCusDeliveryOrderDOpticalContactLens As AcCusDeliveryOrderDOpticalContactLensDataTable
    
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
            If (Not (ds.Tables("AcCusDeliveryOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDDataTable(ds.Tables("AcCusDeliveryOrderD")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderFileDataTable(ds.Tables("AcCusDeliveryOrderFile")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderMDataTable(ds.Tables("AcCusDeliveryOrderM")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDSerialDataTable(ds.Tables("AcCusDeliveryOrderDSerial")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDBOM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDBOMDataTable(ds.Tables("AcCusDeliveryOrderDBOM")))
            End If
            If (Not (ds.Tables("AcPostingCusDeliveryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusDeliveryOrderDataTable(ds.Tables("AcPostingCusDeliveryOrder")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDBatchDataTable(ds.Tables("AcCusDeliveryOrderDBatch")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDOpticalLensDataTable(ds.Tables("AcCusDeliveryOrderDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDOpticalContactLensDataTable(ds.Tables("AcCusDeliveryOrderDOpticalContactLens")))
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
    Public ReadOnly Property AcCusDeliveryOrderD() As AcCusDeliveryOrderDDataTable
        Get
            Return Me.tableAcCusDeliveryOrderD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderFile() As AcCusDeliveryOrderFileDataTable
        Get
            Return Me.tableAcCusDeliveryOrderFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderM() As AcCusDeliveryOrderMDataTable
        Get
            Return Me.tableAcCusDeliveryOrderM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderDSerial() As AcCusDeliveryOrderDSerialDataTable
        Get
            Return Me.tableAcCusDeliveryOrderDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderDBOM() As AcCusDeliveryOrderDBOMDataTable
        Get
            Return Me.tableAcCusDeliveryOrderDBOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusDeliveryOrder() As AcPostingCusDeliveryOrderDataTable
        Get
            Return Me.tableAcPostingCusDeliveryOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderDBatch() As AcCusDeliveryOrderDBatchDataTable
        Get
            Return Me.tableAcCusDeliveryOrderDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderDOpticalLens() As AcCusDeliveryOrderDOpticalLensDataTable
        Get
            Return Me.tableAcCusDeliveryOrderDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDeliveryOrderDOpticalContactLens() As AcCusDeliveryOrderDOpticalContactLensDataTable
        Get
            Return Me.tableAcCusDeliveryOrderDOpticalContactLens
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
        Dim cln As ims21250AcCusDeliveryOrderMDM = CType(MyBase.Clone,ims21250AcCusDeliveryOrderMDM)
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
            If (Not (ds.Tables("AcCusDeliveryOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDDataTable(ds.Tables("AcCusDeliveryOrderD")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderFileDataTable(ds.Tables("AcCusDeliveryOrderFile")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderMDataTable(ds.Tables("AcCusDeliveryOrderM")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDSerialDataTable(ds.Tables("AcCusDeliveryOrderDSerial")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDBOM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDBOMDataTable(ds.Tables("AcCusDeliveryOrderDBOM")))
            End If
            If (Not (ds.Tables("AcPostingCusDeliveryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusDeliveryOrderDataTable(ds.Tables("AcPostingCusDeliveryOrder")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDBatchDataTable(ds.Tables("AcCusDeliveryOrderDBatch")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDOpticalLensDataTable(ds.Tables("AcCusDeliveryOrderDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusDeliveryOrderDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDeliveryOrderDOpticalContactLensDataTable(ds.Tables("AcCusDeliveryOrderDOpticalContactLens")))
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
        Me.tableAcCusDeliveryOrderD = CType(MyBase.Tables("AcCusDeliveryOrderD"),AcCusDeliveryOrderDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderD) Is Nothing) Then
                Me.tableAcCusDeliveryOrderD.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderFile = CType(MyBase.Tables("AcCusDeliveryOrderFile"),AcCusDeliveryOrderFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderFile) Is Nothing) Then
                Me.tableAcCusDeliveryOrderFile.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderM = CType(MyBase.Tables("AcCusDeliveryOrderM"),AcCusDeliveryOrderMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderM) Is Nothing) Then
                Me.tableAcCusDeliveryOrderM.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderDSerial = CType(MyBase.Tables("AcCusDeliveryOrderDSerial"),AcCusDeliveryOrderDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderDSerial) Is Nothing) Then
                Me.tableAcCusDeliveryOrderDSerial.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderDBOM = CType(MyBase.Tables("AcCusDeliveryOrderDBOM"),AcCusDeliveryOrderDBOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderDBOM) Is Nothing) Then
                Me.tableAcCusDeliveryOrderDBOM.InitVars
            End If
        End If
        Me.tableAcPostingCusDeliveryOrder = CType(MyBase.Tables("AcPostingCusDeliveryOrder"),AcPostingCusDeliveryOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusDeliveryOrder) Is Nothing) Then
                Me.tableAcPostingCusDeliveryOrder.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderDBatch = CType(MyBase.Tables("AcCusDeliveryOrderDBatch"),AcCusDeliveryOrderDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderDBatch) Is Nothing) Then
                Me.tableAcCusDeliveryOrderDBatch.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderDOpticalLens = CType(MyBase.Tables("AcCusDeliveryOrderDOpticalLens"),AcCusDeliveryOrderDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderDOpticalLens) Is Nothing) Then
                Me.tableAcCusDeliveryOrderDOpticalLens.InitVars
            End If
        End If
        Me.tableAcCusDeliveryOrderDOpticalContactLens = CType(MyBase.Tables("AcCusDeliveryOrderDOpticalContactLens"),AcCusDeliveryOrderDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDeliveryOrderDOpticalContactLens) Is Nothing) Then
                Me.tableAcCusDeliveryOrderDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21250AcCusDeliveryOrderMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusDeliveryOrderD = New AcCusDeliveryOrderDDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderD)
        Me.tableAcCusDeliveryOrderFile = New AcCusDeliveryOrderFileDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderFile)
        Me.tableAcCusDeliveryOrderM = New AcCusDeliveryOrderMDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderM)
        Me.tableAcCusDeliveryOrderDSerial = New AcCusDeliveryOrderDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderDSerial)
        Me.tableAcCusDeliveryOrderDBOM = New AcCusDeliveryOrderDBOMDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderDBOM)
        Me.tableAcPostingCusDeliveryOrder = New AcPostingCusDeliveryOrderDataTable()
        MyBase.Tables.Add(Me.tableAcPostingCusDeliveryOrder)
        Me.tableAcCusDeliveryOrderDBatch = New AcCusDeliveryOrderDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderDBatch)
        Me.tableAcCusDeliveryOrderDOpticalLens = New AcCusDeliveryOrderDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderDOpticalLens)
        Me.tableAcCusDeliveryOrderDOpticalContactLens = New AcCusDeliveryOrderDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusDeliveryOrderDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderDBOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusDeliveryOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDeliveryOrderDOpticalContactLens() As Boolean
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
        Dim ds As ims21250AcCusDeliveryOrderMDM = New ims21250AcCusDeliveryOrderMDM()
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

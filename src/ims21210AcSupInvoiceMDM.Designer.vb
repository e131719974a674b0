Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21210AcSupInvoiceMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSupInvoiceD As AcSupInvoiceDDataTable
    
    Private tableAcSupInvoiceFile As AcSupInvoiceFileDataTable
    
    Private tableAcSupInvoiceM As AcSupInvoiceMDataTable
    
    Private tableAcSupInvoiceDSerial As AcSupInvoiceDSerialDataTable
    
    Private tableAcPostingSupInvoice As AcPostingSupInvoiceDataTable
    
    Private tableAcSupInvoiceAdvanceCostD As AcSupInvoiceAdvanceCostDDataTable
    
    Private tableAcSupInvoiceAdvanceCostM As AcSupInvoiceAdvanceCostMDataTable
    
    Private tableAcSupInvoiceDBatch As AcSupInvoiceDBatchDataTable
    
    Private tableAcSupInvoiceDOpticalLens As AcSupInvoiceDOpticalLensDataTable
    
    Private tableAcSupInvoiceDOpticalContactLens As AcSupInvoiceDOpticalContactLensDataTable
    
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
            If (Not (ds.Tables("AcSupInvoiceD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDDataTable(ds.Tables("AcSupInvoiceD")))
            End If
            If (Not (ds.Tables("AcSupInvoiceFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceFileDataTable(ds.Tables("AcSupInvoiceFile")))
            End If
            If (Not (ds.Tables("AcSupInvoiceM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceMDataTable(ds.Tables("AcSupInvoiceM")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDSerialDataTable(ds.Tables("AcSupInvoiceDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupInvoiceDataTable(ds.Tables("AcPostingSupInvoice")))
            End If
            If (Not (ds.Tables("AcSupInvoiceAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceAdvanceCostDDataTable(ds.Tables("AcSupInvoiceAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupInvoiceAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceAdvanceCostMDataTable(ds.Tables("AcSupInvoiceAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDBatchDataTable(ds.Tables("AcSupInvoiceDBatch")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDOpticalLensDataTable(ds.Tables("AcSupInvoiceDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDOpticalContactLensDataTable(ds.Tables("AcSupInvoiceDOpticalContactLens")))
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
    Public ReadOnly Property AcSupInvoiceD() As AcSupInvoiceDDataTable
        Get
            Return Me.tableAcSupInvoiceD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceFile() As AcSupInvoiceFileDataTable
        Get
            Return Me.tableAcSupInvoiceFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceM() As AcSupInvoiceMDataTable
        Get
            Return Me.tableAcSupInvoiceM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceDSerial() As AcSupInvoiceDSerialDataTable
        Get
            Return Me.tableAcSupInvoiceDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingSupInvoice() As AcPostingSupInvoiceDataTable
        Get
            Return Me.tableAcPostingSupInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceAdvanceCostD() As AcSupInvoiceAdvanceCostDDataTable
        Get
            Return Me.tableAcSupInvoiceAdvanceCostD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceAdvanceCostM() As AcSupInvoiceAdvanceCostMDataTable
        Get
            Return Me.tableAcSupInvoiceAdvanceCostM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceDBatch() As AcSupInvoiceDBatchDataTable
        Get
            Return Me.tableAcSupInvoiceDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceDOpticalLens() As AcSupInvoiceDOpticalLensDataTable
        Get
            Return Me.tableAcSupInvoiceDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupInvoiceDOpticalContactLens() As AcSupInvoiceDOpticalContactLensDataTable
        Get
            Return Me.tableAcSupInvoiceDOpticalContactLens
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
        Dim cln As ims21210AcSupInvoiceMDM = CType(MyBase.Clone,ims21210AcSupInvoiceMDM)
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
            If (Not (ds.Tables("AcSupInvoiceD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDDataTable(ds.Tables("AcSupInvoiceD")))
            End If
            If (Not (ds.Tables("AcSupInvoiceFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceFileDataTable(ds.Tables("AcSupInvoiceFile")))
            End If
            If (Not (ds.Tables("AcSupInvoiceM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceMDataTable(ds.Tables("AcSupInvoiceM")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDSerialDataTable(ds.Tables("AcSupInvoiceDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupInvoiceDataTable(ds.Tables("AcPostingSupInvoice")))
            End If
            If (Not (ds.Tables("AcSupInvoiceAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceAdvanceCostDDataTable(ds.Tables("AcSupInvoiceAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupInvoiceAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceAdvanceCostMDataTable(ds.Tables("AcSupInvoiceAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDBatchDataTable(ds.Tables("AcSupInvoiceDBatch")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDOpticalLensDataTable(ds.Tables("AcSupInvoiceDOpticalLens")))
            End If
            If (Not (ds.Tables("AcSupInvoiceDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupInvoiceDOpticalContactLensDataTable(ds.Tables("AcSupInvoiceDOpticalContactLens")))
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
        Me.tableAcSupInvoiceD = CType(MyBase.Tables("AcSupInvoiceD"),AcSupInvoiceDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceD) Is Nothing) Then
                Me.tableAcSupInvoiceD.InitVars
            End If
        End If
        Me.tableAcSupInvoiceFile = CType(MyBase.Tables("AcSupInvoiceFile"),AcSupInvoiceFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceFile) Is Nothing) Then
                Me.tableAcSupInvoiceFile.InitVars
            End If
        End If
        Me.tableAcSupInvoiceM = CType(MyBase.Tables("AcSupInvoiceM"),AcSupInvoiceMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceM) Is Nothing) Then
                Me.tableAcSupInvoiceM.InitVars
            End If
        End If
        Me.tableAcSupInvoiceDSerial = CType(MyBase.Tables("AcSupInvoiceDSerial"),AcSupInvoiceDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceDSerial) Is Nothing) Then
                Me.tableAcSupInvoiceDSerial.InitVars
            End If
        End If
        Me.tableAcPostingSupInvoice = CType(MyBase.Tables("AcPostingSupInvoice"),AcPostingSupInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingSupInvoice) Is Nothing) Then
                Me.tableAcPostingSupInvoice.InitVars
            End If
        End If
        Me.tableAcSupInvoiceAdvanceCostD = CType(MyBase.Tables("AcSupInvoiceAdvanceCostD"),AcSupInvoiceAdvanceCostDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceAdvanceCostD) Is Nothing) Then
                Me.tableAcSupInvoiceAdvanceCostD.InitVars
            End If
        End If
        Me.tableAcSupInvoiceAdvanceCostM = CType(MyBase.Tables("AcSupInvoiceAdvanceCostM"),AcSupInvoiceAdvanceCostMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceAdvanceCostM) Is Nothing) Then
                Me.tableAcSupInvoiceAdvanceCostM.InitVars
            End If
        End If
        Me.tableAcSupInvoiceDBatch = CType(MyBase.Tables("AcSupInvoiceDBatch"),AcSupInvoiceDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceDBatch) Is Nothing) Then
                Me.tableAcSupInvoiceDBatch.InitVars
            End If
        End If
        Me.tableAcSupInvoiceDOpticalLens = CType(MyBase.Tables("AcSupInvoiceDOpticalLens"),AcSupInvoiceDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceDOpticalLens) Is Nothing) Then
                Me.tableAcSupInvoiceDOpticalLens.InitVars
            End If
        End If
        Me.tableAcSupInvoiceDOpticalContactLens = CType(MyBase.Tables("AcSupInvoiceDOpticalContactLens"),AcSupInvoiceDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupInvoiceDOpticalContactLens) Is Nothing) Then
                Me.tableAcSupInvoiceDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21210AcSupInvoiceMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupInvoiceD = New AcSupInvoiceDDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceD)
        Me.tableAcSupInvoiceFile = New AcSupInvoiceFileDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceFile)
        Me.tableAcSupInvoiceM = New AcSupInvoiceMDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceM)
        Me.tableAcSupInvoiceDSerial = New AcSupInvoiceDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceDSerial)
        Me.tableAcPostingSupInvoice = New AcPostingSupInvoiceDataTable()
        MyBase.Tables.Add(Me.tableAcPostingSupInvoice)
        Me.tableAcSupInvoiceAdvanceCostD = New AcSupInvoiceAdvanceCostDDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceAdvanceCostD)
        Me.tableAcSupInvoiceAdvanceCostM = New AcSupInvoiceAdvanceCostMDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceAdvanceCostM)
        Me.tableAcSupInvoiceDBatch = New AcSupInvoiceDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceDBatch)
        Me.tableAcSupInvoiceDOpticalLens = New AcSupInvoiceDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceDOpticalLens)
        Me.tableAcSupInvoiceDOpticalContactLens = New AcSupInvoiceDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcSupInvoiceDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingSupInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceAdvanceCostD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceAdvanceCostM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupInvoiceDOpticalContactLens() As Boolean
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
        Dim ds As ims21210AcSupInvoiceMDM = New ims21210AcSupInvoiceMDM()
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

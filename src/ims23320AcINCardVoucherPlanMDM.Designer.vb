Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims23320AcINCardVoucherPlanMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcINCardVoucherPlanM As AcINCardVoucherPlanMDataTable
    
    Private tableAcINCardVoucherPlanD As AcINCardVoucherPlanDDataTable
    
    Private tableAcINCardVoucherPlanLocationAwardAs As AcINCardVoucherPlanLocationAwardAsDataTable
    
    Private tableAcINCardVoucherPlanLocationRedeemAs As AcINCardVoucherPlanLocationRedeemAsDataTable
    
    Private tableAcINCardVoucherPlanAwardStockAs As AcINCardVoucherPlanAwardStockAsDataTable
    
    Private tableAcINCardVoucherPlanAwardExcludeStockAs As AcINCardVoucherPlanAwardExcludeStockAsDataTable
    
    Private tableAcINCardVoucherPlanRedeemStockAs As AcINCardVoucherPlanRedeemStockAsDataTable
    
    Private tableAcINCardVoucherPlanRedeemExcludeStockAs As AcINCardVoucherPlanRedeemExcludeStockAsDataTable
    
    Private tableAcINCardVoucherPlanQtyAwardStockAs As AcINCardVoucherPlanQtyAwardStockAsDataTable
    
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
            If (Not (ds.Tables("AcINCardVoucherPlanM")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanMDataTable(ds.Tables("AcINCardVoucherPlanM")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanD")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanDDataTable(ds.Tables("AcINCardVoucherPlanD")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanLocationAwardAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanLocationAwardAsDataTable(ds.Tables("AcINCardVoucherPlanLocationAwardAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanLocationRedeemAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanLocationRedeemAsDataTable(ds.Tables("AcINCardVoucherPlanLocationRedeemAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanAwardStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanAwardStockAsDataTable(ds.Tables("AcINCardVoucherPlanAwardStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanAwardExcludeStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanAwardExcludeStockAsDataTable(ds.Tables("AcINCardVoucherPlanAwardExcludeStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanRedeemStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanRedeemStockAsDataTable(ds.Tables("AcINCardVoucherPlanRedeemStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanRedeemExcludeStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanRedeemExcludeStockAsDataTable(ds.Tables("AcINCardVoucherPlanRedeemExcludeStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanQtyAwardStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanQtyAwardStockAsDataTable(ds.Tables("AcINCardVoucherPlanQtyAwardStockAs")))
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
    Public ReadOnly Property AcINCardVoucherPlanM() As AcINCardVoucherPlanMDataTable
        Get
            Return Me.tableAcINCardVoucherPlanM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanD() As AcINCardVoucherPlanDDataTable
        Get
            Return Me.tableAcINCardVoucherPlanD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanLocationAwardAs() As AcINCardVoucherPlanLocationAwardAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanLocationAwardAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanLocationRedeemAs() As AcINCardVoucherPlanLocationRedeemAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanLocationRedeemAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanAwardStockAs() As AcINCardVoucherPlanAwardStockAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanAwardStockAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanAwardExcludeStockAs() As AcINCardVoucherPlanAwardExcludeStockAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanAwardExcludeStockAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanRedeemStockAs() As AcINCardVoucherPlanRedeemStockAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanRedeemStockAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanRedeemExcludeStockAs() As AcINCardVoucherPlanRedeemExcludeStockAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanRedeemExcludeStockAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcINCardVoucherPlanQtyAwardStockAs() As AcINCardVoucherPlanQtyAwardStockAsDataTable
        Get
            Return Me.tableAcINCardVoucherPlanQtyAwardStockAs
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
        Dim cln As ims23320AcINCardVoucherPlanMDM = CType(MyBase.Clone,ims23320AcINCardVoucherPlanMDM)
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
            If (Not (ds.Tables("AcINCardVoucherPlanM")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanMDataTable(ds.Tables("AcINCardVoucherPlanM")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanD")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanDDataTable(ds.Tables("AcINCardVoucherPlanD")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanLocationAwardAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanLocationAwardAsDataTable(ds.Tables("AcINCardVoucherPlanLocationAwardAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanLocationRedeemAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanLocationRedeemAsDataTable(ds.Tables("AcINCardVoucherPlanLocationRedeemAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanAwardStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanAwardStockAsDataTable(ds.Tables("AcINCardVoucherPlanAwardStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanAwardExcludeStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanAwardExcludeStockAsDataTable(ds.Tables("AcINCardVoucherPlanAwardExcludeStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanRedeemStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanRedeemStockAsDataTable(ds.Tables("AcINCardVoucherPlanRedeemStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanRedeemExcludeStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanRedeemExcludeStockAsDataTable(ds.Tables("AcINCardVoucherPlanRedeemExcludeStockAs")))
            End If
            If (Not (ds.Tables("AcINCardVoucherPlanQtyAwardStockAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcINCardVoucherPlanQtyAwardStockAsDataTable(ds.Tables("AcINCardVoucherPlanQtyAwardStockAs")))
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
        Me.tableAcINCardVoucherPlanM = CType(MyBase.Tables("AcINCardVoucherPlanM"),AcINCardVoucherPlanMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanM) Is Nothing) Then
                Me.tableAcINCardVoucherPlanM.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanD = CType(MyBase.Tables("AcINCardVoucherPlanD"),AcINCardVoucherPlanDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanD) Is Nothing) Then
                Me.tableAcINCardVoucherPlanD.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanLocationAwardAs = CType(MyBase.Tables("AcINCardVoucherPlanLocationAwardAs"),AcINCardVoucherPlanLocationAwardAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanLocationAwardAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanLocationAwardAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanLocationRedeemAs = CType(MyBase.Tables("AcINCardVoucherPlanLocationRedeemAs"),AcINCardVoucherPlanLocationRedeemAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanLocationRedeemAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanLocationRedeemAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanAwardStockAs = CType(MyBase.Tables("AcINCardVoucherPlanAwardStockAs"),AcINCardVoucherPlanAwardStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanAwardStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanAwardStockAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanAwardExcludeStockAs = CType(MyBase.Tables("AcINCardVoucherPlanAwardExcludeStockAs"),AcINCardVoucherPlanAwardExcludeStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanAwardExcludeStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanAwardExcludeStockAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanRedeemStockAs = CType(MyBase.Tables("AcINCardVoucherPlanRedeemStockAs"),AcINCardVoucherPlanRedeemStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanRedeemStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanRedeemStockAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanRedeemExcludeStockAs = CType(MyBase.Tables("AcINCardVoucherPlanRedeemExcludeStockAs"),AcINCardVoucherPlanRedeemExcludeStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanRedeemExcludeStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanRedeemExcludeStockAs.InitVars
            End If
        End If
        Me.tableAcINCardVoucherPlanQtyAwardStockAs = CType(MyBase.Tables("AcINCardVoucherPlanQtyAwardStockAs"),AcINCardVoucherPlanQtyAwardStockAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcINCardVoucherPlanQtyAwardStockAs) Is Nothing) Then
                Me.tableAcINCardVoucherPlanQtyAwardStockAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims23320AcINCardVoucherPlanMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcINCardVoucherPlanM = New AcINCardVoucherPlanMDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanM)
        Me.tableAcINCardVoucherPlanD = New AcINCardVoucherPlanDDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanD)
        Me.tableAcINCardVoucherPlanLocationAwardAs = New AcINCardVoucherPlanLocationAwardAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanLocationAwardAs)
        Me.tableAcINCardVoucherPlanLocationRedeemAs = New AcINCardVoucherPlanLocationRedeemAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanLocationRedeemAs)
        Me.tableAcINCardVoucherPlanAwardStockAs = New AcINCardVoucherPlanAwardStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanAwardStockAs)
        Me.tableAcINCardVoucherPlanAwardExcludeStockAs = New AcINCardVoucherPlanAwardExcludeStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanAwardExcludeStockAs)
        Me.tableAcINCardVoucherPlanRedeemStockAs = New AcINCardVoucherPlanRedeemStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanRedeemStockAs)
        Me.tableAcINCardVoucherPlanRedeemExcludeStockAs = New AcINCardVoucherPlanRedeemExcludeStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanRedeemExcludeStockAs)
        Me.tableAcINCardVoucherPlanQtyAwardStockAs = New AcINCardVoucherPlanQtyAwardStockAsDataTable()
        MyBase.Tables.Add(Me.tableAcINCardVoucherPlanQtyAwardStockAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanLocationAwardAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanLocationRedeemAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanAwardStockAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanAwardExcludeStockAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanRedeemStockAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanRedeemExcludeStockAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcINCardVoucherPlanQtyAwardStockAs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class

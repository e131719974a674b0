Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21040AcPOSConfigurationDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcClientSocket As AcClientSocketDataTable
    
    Private tableAcPOSCfgSysCompanyProfile As AcPOSCfgSysCompanyProfileDataTable
    
    Private tableAcPOSCfgSysDocNo As AcPOSCfgSysDocNoDataTable
    
    Private tableAcPOSCfgSysParam As AcPOSCfgSysParamDataTable
    
    Private tableAcPOSCfgSysReportPath As AcPOSCfgSysReportPathDataTable
    
    Private tableAcPOSCfgSysTerminalCounterHist As AcPOSCfgSysTerminalCounterHistDataTable
    
    Private tableAcPOSCfgAcDefAcc As AcPOSCfgAcDefAccDataTable
    
    Private tableAcPOSCfgSysSetting As AcPOSCfgSysSettingDataTable
    
    Private tableAcPOSCfgSysTerminalSetting As AcPOSCfgSysTerminalSettingDataTable
    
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
            If (Not (ds.Tables("AcClientSocket")) Is Nothing) Then
                MyBase.Tables.Add(New AcClientSocketDataTable(ds.Tables("AcClientSocket")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysCompanyProfile")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysCompanyProfileDataTable(ds.Tables("AcPOSCfgSysCompanyProfile")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysDocNo")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysDocNoDataTable(ds.Tables("AcPOSCfgSysDocNo")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysParam")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysParamDataTable(ds.Tables("AcPOSCfgSysParam")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysReportPath")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysReportPathDataTable(ds.Tables("AcPOSCfgSysReportPath")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysTerminalCounterHist")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysTerminalCounterHistDataTable(ds.Tables("AcPOSCfgSysTerminalCounterHist")))
            End If
            If (Not (ds.Tables("AcPOSCfgAcDefAcc")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgAcDefAccDataTable(ds.Tables("AcPOSCfgAcDefAcc")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysSettingDataTable(ds.Tables("AcPOSCfgSysSetting")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysTerminalSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysTerminalSettingDataTable(ds.Tables("AcPOSCfgSysTerminalSetting")))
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
    Public ReadOnly Property AcClientSocket() As AcClientSocketDataTable
        Get
            Return Me.tableAcClientSocket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysCompanyProfile() As AcPOSCfgSysCompanyProfileDataTable
        Get
            Return Me.tableAcPOSCfgSysCompanyProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysDocNo() As AcPOSCfgSysDocNoDataTable
        Get
            Return Me.tableAcPOSCfgSysDocNo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysParam() As AcPOSCfgSysParamDataTable
        Get
            Return Me.tableAcPOSCfgSysParam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysReportPath() As AcPOSCfgSysReportPathDataTable
        Get
            Return Me.tableAcPOSCfgSysReportPath
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysTerminalCounterHist() As AcPOSCfgSysTerminalCounterHistDataTable
        Get
            Return Me.tableAcPOSCfgSysTerminalCounterHist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgAcDefAcc() As AcPOSCfgAcDefAccDataTable
        Get
            Return Me.tableAcPOSCfgAcDefAcc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysSetting() As AcPOSCfgSysSettingDataTable
        Get
            Return Me.tableAcPOSCfgSysSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSCfgSysTerminalSetting() As AcPOSCfgSysTerminalSettingDataTable
        Get
            Return Me.tableAcPOSCfgSysTerminalSetting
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
        Dim cln As ims21040AcPOSConfigurationDM = CType(MyBase.Clone,ims21040AcPOSConfigurationDM)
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
            If (Not (ds.Tables("AcClientSocket")) Is Nothing) Then
                MyBase.Tables.Add(New AcClientSocketDataTable(ds.Tables("AcClientSocket")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysCompanyProfile")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysCompanyProfileDataTable(ds.Tables("AcPOSCfgSysCompanyProfile")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysDocNo")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysDocNoDataTable(ds.Tables("AcPOSCfgSysDocNo")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysParam")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysParamDataTable(ds.Tables("AcPOSCfgSysParam")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysReportPath")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysReportPathDataTable(ds.Tables("AcPOSCfgSysReportPath")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysTerminalCounterHist")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysTerminalCounterHistDataTable(ds.Tables("AcPOSCfgSysTerminalCounterHist")))
            End If
            If (Not (ds.Tables("AcPOSCfgAcDefAcc")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgAcDefAccDataTable(ds.Tables("AcPOSCfgAcDefAcc")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysSettingDataTable(ds.Tables("AcPOSCfgSysSetting")))
            End If
            If (Not (ds.Tables("AcPOSCfgSysTerminalSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSCfgSysTerminalSettingDataTable(ds.Tables("AcPOSCfgSysTerminalSetting")))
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
        Me.tableAcClientSocket = CType(MyBase.Tables("AcClientSocket"),AcClientSocketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcClientSocket) Is Nothing) Then
                Me.tableAcClientSocket.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysCompanyProfile = CType(MyBase.Tables("AcPOSCfgSysCompanyProfile"),AcPOSCfgSysCompanyProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysCompanyProfile) Is Nothing) Then
                Me.tableAcPOSCfgSysCompanyProfile.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysDocNo = CType(MyBase.Tables("AcPOSCfgSysDocNo"),AcPOSCfgSysDocNoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysDocNo) Is Nothing) Then
                Me.tableAcPOSCfgSysDocNo.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysParam = CType(MyBase.Tables("AcPOSCfgSysParam"),AcPOSCfgSysParamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysParam) Is Nothing) Then
                Me.tableAcPOSCfgSysParam.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysReportPath = CType(MyBase.Tables("AcPOSCfgSysReportPath"),AcPOSCfgSysReportPathDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysReportPath) Is Nothing) Then
                Me.tableAcPOSCfgSysReportPath.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysTerminalCounterHist = CType(MyBase.Tables("AcPOSCfgSysTerminalCounterHist"),AcPOSCfgSysTerminalCounterHistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysTerminalCounterHist) Is Nothing) Then
                Me.tableAcPOSCfgSysTerminalCounterHist.InitVars
            End If
        End If
        Me.tableAcPOSCfgAcDefAcc = CType(MyBase.Tables("AcPOSCfgAcDefAcc"),AcPOSCfgAcDefAccDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgAcDefAcc) Is Nothing) Then
                Me.tableAcPOSCfgAcDefAcc.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysSetting = CType(MyBase.Tables("AcPOSCfgSysSetting"),AcPOSCfgSysSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysSetting) Is Nothing) Then
                Me.tableAcPOSCfgSysSetting.InitVars
            End If
        End If
        Me.tableAcPOSCfgSysTerminalSetting = CType(MyBase.Tables("AcPOSCfgSysTerminalSetting"),AcPOSCfgSysTerminalSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSCfgSysTerminalSetting) Is Nothing) Then
                Me.tableAcPOSCfgSysTerminalSetting.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21040AcPOSConfigurationDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcClientSocket = New AcClientSocketDataTable()
        MyBase.Tables.Add(Me.tableAcClientSocket)
        Me.tableAcPOSCfgSysCompanyProfile = New AcPOSCfgSysCompanyProfileDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysCompanyProfile)
        Me.tableAcPOSCfgSysDocNo = New AcPOSCfgSysDocNoDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysDocNo)
        Me.tableAcPOSCfgSysParam = New AcPOSCfgSysParamDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysParam)
        Me.tableAcPOSCfgSysReportPath = New AcPOSCfgSysReportPathDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysReportPath)
        Me.tableAcPOSCfgSysTerminalCounterHist = New AcPOSCfgSysTerminalCounterHistDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysTerminalCounterHist)
        Me.tableAcPOSCfgAcDefAcc = New AcPOSCfgAcDefAccDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgAcDefAcc)
        Me.tableAcPOSCfgSysSetting = New AcPOSCfgSysSettingDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysSetting)
        Me.tableAcPOSCfgSysTerminalSetting = New AcPOSCfgSysTerminalSettingDataTable()
        MyBase.Tables.Add(Me.tableAcPOSCfgSysTerminalSetting)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcClientSocket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysCompanyProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysDocNo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysParam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysReportPath() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysTerminalCounterHist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgAcDefAcc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysSetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSCfgSysTerminalSetting() As Boolean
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
        Dim ds As ims21040AcPOSConfigurationDM = New ims21040AcPOSConfigurationDM()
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

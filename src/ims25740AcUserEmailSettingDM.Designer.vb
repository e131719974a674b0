Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25740AcUserEmailSettingDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25740AcUserEmailSettingDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcUserEmailSetting As AcUserEmailSettingDataTable
    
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
            If (Not (ds.Tables("AcUserEmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcUserEmailSettingDataTable(ds.Tables("AcUserEmailSetting")))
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
    Public ReadOnly Property AcUserEmailSetting() As AcUserEmailSettingDataTable
        Get
            Return Me.tableAcUserEmailSetting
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
        Dim cln As ims25740AcUserEmailSettingDM = CType(MyBase.Clone,ims25740AcUserEmailSettingDM)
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
            If (Not (ds.Tables("AcUserEmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New AcUserEmailSettingDataTable(ds.Tables("AcUserEmailSetting")))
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
        Me.tableAcUserEmailSetting = CType(MyBase.Tables("AcUserEmailSetting"),AcUserEmailSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcUserEmailSetting) Is Nothing) Then
                Me.tableAcUserEmailSetting.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25740AcUserEmailSettingDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcUserEmailSetting = New AcUserEmailSettingDataTable()
        MyBase.Tables.Add(Me.tableAcUserEmailSetting)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcUserEmailSetting() As Boolean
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
        Dim ds As ims25740AcUserEmailSettingDM = New ims25740AcUserEmailSettingDM()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcUserEmailSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As AcUserEmailSettingRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcUserEmailSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcUserEmailSettingRow)
        
        Private columnAcUserEmailSettingID As Global.System.Data.DataColumn
        
        Private columnAcUserID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnUserEmailAddress As Global.System.Data.DataColumn
        
        Private columnUserEmailName As Global.System.Data.DataColumn
        
        Private columnOutgoingMailServerSMTP As Global.System.Data.DataColumn
        
        Private columnOutgoingMailServerPort As Global.System.Data.DataColumn
        
        Private columnMailServerTimeout As Global.System.Data.DataColumn
        
        Private columnIsEnableAuthentication As Global.System.Data.DataColumn
        
        Private columnLoginUserName As Global.System.Data.DataColumn
        
        Private columnLoginPassword As Global.System.Data.DataColumn
        
        Private columnIsRememberPassword As Global.System.Data.DataColumn
        
        Private columnIsEnableSSL As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAuthMethod As Global.System.Data.DataColumn
        
        Private columnAcEmailOAuthClientID As Global.System.Data.DataColumn
        
        Private columnAcEmailOAuthTokenID As Global.System.Data.DataColumn
        
        Private columnOAuthClientProvider As Global.System.Data.DataColumn
        
        Private columnOAuthClientIsActive As Global.System.Data.DataColumn
        
        Private columnAcEmailOAuthClientDesc As Global.System.Data.DataColumn
        
        Private columnOAuthClientId As Global.System.Data.DataColumn
        
        Private columnOAuthClientTenantId As Global.System.Data.DataColumn
        
        Private columnOAuthClientRemark As Global.System.Data.DataColumn
        
        Private columnUserEmail As Global.System.Data.DataColumn
        
        Private columnAcEmailServiceClientID As Global.System.Data.DataColumn
        
        Private columnAcEmailServiceClientDesc As Global.System.Data.DataColumn
        
        Private columnEmailServiceClientServiceProvider As Global.System.Data.DataColumn
        
        Private columnAcUserName As Global.System.Data.DataColumn
        
        Private columnAcUserGroupID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcUserEmailSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserEmailSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserEmailSettingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserID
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
        Public ReadOnly Property UserEmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserEmailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEmailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutgoingMailServerSMTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutgoingMailServerSMTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutgoingMailServerPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutgoingMailServerPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailServerTimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailServerTimeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableAuthenticationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAuthentication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRememberPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRememberPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSSL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuthMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailOAuthClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailOAuthClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailOAuthTokenIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailOAuthTokenID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OAuthClientProviderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOAuthClientProvider
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OAuthClientIsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOAuthClientIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailOAuthClientDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailOAuthClientDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OAuthClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOAuthClientId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OAuthClientTenantIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOAuthClientTenantId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OAuthClientRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOAuthClientRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailServiceClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailServiceClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailServiceClientDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailServiceClientDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailServiceClientServiceProviderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailServiceClientServiceProvider
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcUserEmailSettingRow
            Get
                Return CType(Me.Rows(index),AcUserEmailSettingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcUserEmailSettingRowChanging As AcUserEmailSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcUserEmailSettingRowChanged As AcUserEmailSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcUserEmailSettingRowDeleting As AcUserEmailSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcUserEmailSettingRowDeleted As AcUserEmailSettingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcUserEmailSettingRow(ByVal row As AcUserEmailSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcUserEmailSettingRow( _
                    ByVal AcUserEmailSettingID As String,  _
                    ByVal AcUserID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal UserEmailAddress As String,  _
                    ByVal UserEmailName As String,  _
                    ByVal OutgoingMailServerSMTP As String,  _
                    ByVal OutgoingMailServerPort As Integer,  _
                    ByVal MailServerTimeout As Integer,  _
                    ByVal IsEnableAuthentication As String,  _
                    ByVal LoginUserName As String,  _
                    ByVal LoginPassword As String,  _
                    ByVal IsRememberPassword As String,  _
                    ByVal IsEnableSSL As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AuthMethod As String,  _
                    ByVal AcEmailOAuthClientID As String,  _
                    ByVal AcEmailOAuthTokenID As String,  _
                    ByVal OAuthClientProvider As String,  _
                    ByVal OAuthClientIsActive As String,  _
                    ByVal AcEmailOAuthClientDesc As String,  _
                    ByVal OAuthClientId As String,  _
                    ByVal OAuthClientTenantId As String,  _
                    ByVal OAuthClientRemark As String,  _
                    ByVal UserEmail As String,  _
                    ByVal AcEmailServiceClientID As String,  _
                    ByVal AcEmailServiceClientDesc As String,  _
                    ByVal EmailServiceClientServiceProvider As String,  _
                    ByVal AcUserName As String,  _
                    ByVal AcUserGroupID As String) As AcUserEmailSettingRow
            Dim rowAcUserEmailSettingRow As AcUserEmailSettingRow = CType(Me.NewRow,AcUserEmailSettingRow)
            Dim columnValuesArray() As Object = New Object() {AcUserEmailSettingID, AcUserID, AcCompanyID, UserEmailAddress, UserEmailName, OutgoingMailServerSMTP, OutgoingMailServerPort, MailServerTimeout, IsEnableAuthentication, LoginUserName, LoginPassword, IsRememberPassword, IsEnableSSL, CreateBy, CreateDate, EditBy, EditDate, Stamp, AuthMethod, AcEmailOAuthClientID, AcEmailOAuthTokenID, OAuthClientProvider, OAuthClientIsActive, AcEmailOAuthClientDesc, OAuthClientId, OAuthClientTenantId, OAuthClientRemark, UserEmail, AcEmailServiceClientID, AcEmailServiceClientDesc, EmailServiceClientServiceProvider, AcUserName, AcUserGroupID}
            rowAcUserEmailSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcUserEmailSettingRow)
            Return rowAcUserEmailSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcUserEmailSettingID(ByVal AcUserEmailSettingID As String) As AcUserEmailSettingRow
            Return CType(Me.Rows.Find(New Object() {AcUserEmailSettingID}),AcUserEmailSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcUserEmailSettingDataTable = CType(MyBase.Clone,AcUserEmailSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcUserEmailSettingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcUserEmailSettingID = MyBase.Columns("AcUserEmailSettingID")
            Me.columnAcUserID = MyBase.Columns("AcUserID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnUserEmailAddress = MyBase.Columns("UserEmailAddress")
            Me.columnUserEmailName = MyBase.Columns("UserEmailName")
            Me.columnOutgoingMailServerSMTP = MyBase.Columns("OutgoingMailServerSMTP")
            Me.columnOutgoingMailServerPort = MyBase.Columns("OutgoingMailServerPort")
            Me.columnMailServerTimeout = MyBase.Columns("MailServerTimeout")
            Me.columnIsEnableAuthentication = MyBase.Columns("IsEnableAuthentication")
            Me.columnLoginUserName = MyBase.Columns("LoginUserName")
            Me.columnLoginPassword = MyBase.Columns("LoginPassword")
            Me.columnIsRememberPassword = MyBase.Columns("IsRememberPassword")
            Me.columnIsEnableSSL = MyBase.Columns("IsEnableSSL")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAuthMethod = MyBase.Columns("AuthMethod")
            Me.columnAcEmailOAuthClientID = MyBase.Columns("AcEmailOAuthClientID")
            Me.columnAcEmailOAuthTokenID = MyBase.Columns("AcEmailOAuthTokenID")
            Me.columnOAuthClientProvider = MyBase.Columns("OAuthClientProvider")
            Me.columnOAuthClientIsActive = MyBase.Columns("OAuthClientIsActive")
            Me.columnAcEmailOAuthClientDesc = MyBase.Columns("AcEmailOAuthClientDesc")
            Me.columnOAuthClientId = MyBase.Columns("OAuthClientId")
            Me.columnOAuthClientTenantId = MyBase.Columns("OAuthClientTenantId")
            Me.columnOAuthClientRemark = MyBase.Columns("OAuthClientRemark")
            Me.columnUserEmail = MyBase.Columns("UserEmail")
            Me.columnAcEmailServiceClientID = MyBase.Columns("AcEmailServiceClientID")
            Me.columnAcEmailServiceClientDesc = MyBase.Columns("AcEmailServiceClientDesc")
            Me.columnEmailServiceClientServiceProvider = MyBase.Columns("EmailServiceClientServiceProvider")
            Me.columnAcUserName = MyBase.Columns("AcUserName")
            Me.columnAcUserGroupID = MyBase.Columns("AcUserGroupID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcUserEmailSettingID = New Global.System.Data.DataColumn("AcUserEmailSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserEmailSettingID)
            Me.columnAcUserID = New Global.System.Data.DataColumn("AcUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnUserEmailAddress = New Global.System.Data.DataColumn("UserEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserEmailAddress)
            Me.columnUserEmailName = New Global.System.Data.DataColumn("UserEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserEmailName)
            Me.columnOutgoingMailServerSMTP = New Global.System.Data.DataColumn("OutgoingMailServerSMTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutgoingMailServerSMTP)
            Me.columnOutgoingMailServerPort = New Global.System.Data.DataColumn("OutgoingMailServerPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutgoingMailServerPort)
            Me.columnMailServerTimeout = New Global.System.Data.DataColumn("MailServerTimeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailServerTimeout)
            Me.columnIsEnableAuthentication = New Global.System.Data.DataColumn("IsEnableAuthentication", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAuthentication)
            Me.columnLoginUserName = New Global.System.Data.DataColumn("LoginUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginUserName)
            Me.columnLoginPassword = New Global.System.Data.DataColumn("LoginPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginPassword)
            Me.columnIsRememberPassword = New Global.System.Data.DataColumn("IsRememberPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRememberPassword)
            Me.columnIsEnableSSL = New Global.System.Data.DataColumn("IsEnableSSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSSL)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAuthMethod = New Global.System.Data.DataColumn("AuthMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthMethod)
            Me.columnAcEmailOAuthClientID = New Global.System.Data.DataColumn("AcEmailOAuthClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailOAuthClientID)
            Me.columnAcEmailOAuthTokenID = New Global.System.Data.DataColumn("AcEmailOAuthTokenID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailOAuthTokenID)
            Me.columnOAuthClientProvider = New Global.System.Data.DataColumn("OAuthClientProvider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOAuthClientProvider)
            Me.columnOAuthClientIsActive = New Global.System.Data.DataColumn("OAuthClientIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOAuthClientIsActive)
            Me.columnAcEmailOAuthClientDesc = New Global.System.Data.DataColumn("AcEmailOAuthClientDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailOAuthClientDesc)
            Me.columnOAuthClientId = New Global.System.Data.DataColumn("OAuthClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOAuthClientId)
            Me.columnOAuthClientTenantId = New Global.System.Data.DataColumn("OAuthClientTenantId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOAuthClientTenantId)
            Me.columnOAuthClientRemark = New Global.System.Data.DataColumn("OAuthClientRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOAuthClientRemark)
            Me.columnUserEmail = New Global.System.Data.DataColumn("UserEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserEmail)
            Me.columnAcEmailServiceClientID = New Global.System.Data.DataColumn("AcEmailServiceClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailServiceClientID)
            Me.columnAcEmailServiceClientDesc = New Global.System.Data.DataColumn("AcEmailServiceClientDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailServiceClientDesc)
            Me.columnEmailServiceClientServiceProvider = New Global.System.Data.DataColumn("EmailServiceClientServiceProvider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailServiceClientServiceProvider)
            Me.columnAcUserName = New Global.System.Data.DataColumn("AcUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserName)
            Me.columnAcUserGroupID = New Global.System.Data.DataColumn("AcUserGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcUserEmailSetting", New Global.System.Data.DataColumn() {Me.columnAcUserEmailSettingID}, true))
            Me.columnAcUserEmailSettingID.AllowDBNull = false
            Me.columnAcUserEmailSettingID.Unique = true
            Me.columnAcUserEmailSettingID.Caption = "User Email ID"
            Me.columnAcUserEmailSettingID.MaxLength = 40
            Me.columnAcUserID.AllowDBNull = false
            Me.columnAcUserID.Caption = "User ID"
            Me.columnAcUserID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnUserEmailAddress.AllowDBNull = false
            Me.columnUserEmailAddress.Caption = "Email Address"
            Me.columnUserEmailAddress.MaxLength = 100
            Me.columnUserEmailName.AllowDBNull = false
            Me.columnUserEmailName.Caption = "Email Name"
            Me.columnUserEmailName.MaxLength = 100
            Me.columnOutgoingMailServerSMTP.AllowDBNull = false
            Me.columnOutgoingMailServerSMTP.Caption = "Outgoing Mail Server SMTP"
            Me.columnOutgoingMailServerSMTP.MaxLength = 100
            Me.columnOutgoingMailServerPort.AllowDBNull = false
            Me.columnOutgoingMailServerPort.Caption = "Outgoing Mail Server Port"
            Me.columnMailServerTimeout.AllowDBNull = false
            Me.columnMailServerTimeout.Caption = "Mail Server Timeout (Seconds)"
            Me.columnIsEnableAuthentication.AllowDBNull = false
            Me.columnIsEnableAuthentication.Caption = "Is Enable Authentication"
            Me.columnIsEnableAuthentication.MaxLength = 1
            Me.columnLoginUserName.Caption = "Login User Name"
            Me.columnLoginUserName.MaxLength = 100
            Me.columnLoginPassword.Caption = "Login Password"
            Me.columnIsRememberPassword.AllowDBNull = false
            Me.columnIsRememberPassword.Caption = "Is Remember Password"
            Me.columnIsRememberPassword.MaxLength = 1
            Me.columnIsEnableSSL.AllowDBNull = false
            Me.columnIsEnableSSL.Caption = "Is Enable SSL"
            Me.columnIsEnableSSL.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnAuthMethod.AllowDBNull = false
            Me.columnAuthMethod.Caption = "Auth Method"
            Me.columnAuthMethod.DefaultValue = CType("Basic",String)
            Me.columnAuthMethod.MaxLength = 20
            Me.columnAcEmailOAuthClientID.Caption = "OAuth Client Record ID"
            Me.columnAcEmailOAuthClientID.MaxLength = 40
            Me.columnAcEmailOAuthTokenID.Caption = "OAuth Token Record ID"
            Me.columnAcEmailOAuthTokenID.MaxLength = 40
            Me.columnOAuthClientProvider.Caption = "OAuth Client Provider"
            Me.columnOAuthClientProvider.MaxLength = 20
            Me.columnOAuthClientIsActive.Caption = "OAuth Client Is Active"
            Me.columnOAuthClientIsActive.DefaultValue = CType("N",String)
            Me.columnOAuthClientIsActive.MaxLength = 1
            Me.columnAcEmailOAuthClientDesc.Caption = "OAuth Client Description"
            Me.columnAcEmailOAuthClientDesc.MaxLength = 100
            Me.columnOAuthClientId.Caption = "OAuth Client Id"
            Me.columnOAuthClientId.MaxLength = 200
            Me.columnOAuthClientTenantId.Caption = "OAuth Client Tenant Id"
            Me.columnOAuthClientTenantId.MaxLength = 64
            Me.columnOAuthClientRemark.Caption = "OAuth Client Remark"
            Me.columnOAuthClientRemark.MaxLength = 100
            Me.columnUserEmail.Caption = "OAuth Token User Email"
            Me.columnUserEmail.MaxLength = 320
            Me.columnAcEmailServiceClientID.Caption = "Email Service Client ID"
            Me.columnAcEmailServiceClientID.MaxLength = 40
            Me.columnAcEmailServiceClientDesc.Caption = "Email Service Client Description"
            Me.columnAcEmailServiceClientDesc.MaxLength = 100
            Me.columnEmailServiceClientServiceProvider.Caption = "Service Provider"
            Me.columnEmailServiceClientServiceProvider.MaxLength = 20
            Me.columnAcUserName.AllowDBNull = false
            Me.columnAcUserName.Caption = "User Name"
            Me.columnAcUserName.MaxLength = 100
            Me.columnAcUserGroupID.AllowDBNull = false
            Me.columnAcUserGroupID.Caption = "User Group ID"
            Me.columnAcUserGroupID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcUserEmailSettingRow() As AcUserEmailSettingRow
            Return CType(Me.NewRow,AcUserEmailSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcUserEmailSettingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcUserEmailSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcUserEmailSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent AcUserEmailSettingRowChanged(Me, New AcUserEmailSettingRowChangeEvent(CType(e.Row,AcUserEmailSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcUserEmailSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent AcUserEmailSettingRowChanging(Me, New AcUserEmailSettingRowChangeEvent(CType(e.Row,AcUserEmailSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcUserEmailSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcUserEmailSettingRowDeleted(Me, New AcUserEmailSettingRowChangeEvent(CType(e.Row,AcUserEmailSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcUserEmailSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcUserEmailSettingRowDeleting(Me, New AcUserEmailSettingRowChangeEvent(CType(e.Row,AcUserEmailSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcUserEmailSettingRow(ByVal row As AcUserEmailSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25740AcUserEmailSettingDM = New ims25740AcUserEmailSettingDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcUserEmailSettingDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcUserEmailSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcUserEmailSetting As AcUserEmailSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcUserEmailSetting = CType(Me.Table,AcUserEmailSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserEmailSettingID() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.AcUserEmailSettingIDColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcUserEmailSettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserID() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.AcUserIDColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserEmailAddress() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.UserEmailAddressColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.UserEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserEmailName() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.UserEmailNameColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.UserEmailNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutgoingMailServerSMTP() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.OutgoingMailServerSMTPColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OutgoingMailServerSMTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutgoingMailServerPort() As Integer
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.OutgoingMailServerPortColumn),Integer)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OutgoingMailServerPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailServerTimeout() As Integer
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.MailServerTimeoutColumn),Integer)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.MailServerTimeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableAuthentication() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.IsEnableAuthenticationColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.IsEnableAuthenticationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.LoginUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginUserName' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.LoginUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.LoginPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginPassword' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.LoginPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRememberPassword() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.IsRememberPasswordColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.IsRememberPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSSL() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.IsEnableSSLColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.IsEnableSSLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuthMethod() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.AuthMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AuthMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailOAuthClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.AcEmailOAuthClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailOAuthClientID' in table 'AcUserEmailSetting' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcEmailOAuthClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailOAuthTokenID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.AcEmailOAuthTokenIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailOAuthTokenID' in table 'AcUserEmailSetting' is DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcEmailOAuthTokenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OAuthClientProvider() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.OAuthClientProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OAuthClientProvider' in table 'AcUserEmailSetting' is DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OAuthClientProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OAuthClientIsActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.OAuthClientIsActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OAuthClientIsActive' in table 'AcUserEmailSetting' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OAuthClientIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailOAuthClientDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.AcEmailOAuthClientDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailOAuthClientDesc' in table 'AcUserEmailSetting' is DB" & _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcEmailOAuthClientDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OAuthClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.OAuthClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OAuthClientId' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OAuthClientIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OAuthClientTenantId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.OAuthClientTenantIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OAuthClientTenantId' in table 'AcUserEmailSetting' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OAuthClientTenantIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OAuthClientRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.OAuthClientRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OAuthClientRemark' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.OAuthClientRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.UserEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserEmail' in table 'AcUserEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.UserEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailServiceClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.AcEmailServiceClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailServiceClientID' in table 'AcUserEmailSetting' is DB" & _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcEmailServiceClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEmailServiceClientDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.AcEmailServiceClientDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEmailServiceClientDesc' in table 'AcUserEmailSetting' is D" & _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcEmailServiceClientDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailServiceClientServiceProvider() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcUserEmailSetting.EmailServiceClientServiceProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailServiceClientServiceProvider' in table 'AcUserEmailSett" & _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.EmailServiceClientServiceProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserName() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.AcUserNameColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserGroupID() As String
            Get
                Return CType(Me(Me.tableAcUserEmailSetting.AcUserGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcUserEmailSetting.AcUserGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginUserNameNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.LoginUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginUserNameNull()
            Me(Me.tableAcUserEmailSetting.LoginUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.LoginPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginPasswordNull()
            Me(Me.tableAcUserEmailSetting.LoginPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcUserEmailSetting.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcUserEmailSetting.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcUserEmailSetting.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcUserEmailSetting.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEmailOAuthClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.AcEmailOAuthClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEmailOAuthClientIDNull()
            Me(Me.tableAcUserEmailSetting.AcEmailOAuthClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEmailOAuthTokenIDNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.AcEmailOAuthTokenIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEmailOAuthTokenIDNull()
            Me(Me.tableAcUserEmailSetting.AcEmailOAuthTokenIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOAuthClientProviderNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.OAuthClientProviderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOAuthClientProviderNull()
            Me(Me.tableAcUserEmailSetting.OAuthClientProviderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOAuthClientIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.OAuthClientIsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOAuthClientIsActiveNull()
            Me(Me.tableAcUserEmailSetting.OAuthClientIsActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEmailOAuthClientDescNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.AcEmailOAuthClientDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEmailOAuthClientDescNull()
            Me(Me.tableAcUserEmailSetting.AcEmailOAuthClientDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOAuthClientIdNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.OAuthClientIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOAuthClientIdNull()
            Me(Me.tableAcUserEmailSetting.OAuthClientIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOAuthClientTenantIdNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.OAuthClientTenantIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOAuthClientTenantIdNull()
            Me(Me.tableAcUserEmailSetting.OAuthClientTenantIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOAuthClientRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.OAuthClientRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOAuthClientRemarkNull()
            Me(Me.tableAcUserEmailSetting.OAuthClientRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUserEmailNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.UserEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUserEmailNull()
            Me(Me.tableAcUserEmailSetting.UserEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEmailServiceClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.AcEmailServiceClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEmailServiceClientIDNull()
            Me(Me.tableAcUserEmailSetting.AcEmailServiceClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEmailServiceClientDescNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.AcEmailServiceClientDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEmailServiceClientDescNull()
            Me(Me.tableAcUserEmailSetting.AcEmailServiceClientDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailServiceClientServiceProviderNull() As Boolean
            Return Me.IsNull(Me.tableAcUserEmailSetting.EmailServiceClientServiceProviderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailServiceClientServiceProviderNull()
            Me(Me.tableAcUserEmailSetting.EmailServiceClientServiceProviderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcUserEmailSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcUserEmailSettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcUserEmailSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcUserEmailSettingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

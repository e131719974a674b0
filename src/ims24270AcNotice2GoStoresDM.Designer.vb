Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims24270AcNotice2GoStoresDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims24270AcNotice2GoStoresDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcNotice2GoStore As AcNotice2GoStoreDataTable
    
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
            If (Not (ds.Tables("AcNotice2GoStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcNotice2GoStoreDataTable(ds.Tables("AcNotice2GoStore")))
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
    Public ReadOnly Property AcNotice2GoStore() As AcNotice2GoStoreDataTable
        Get
            Return Me.tableAcNotice2GoStore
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
        Dim cln As ims24270AcNotice2GoStoresDM = CType(MyBase.Clone,ims24270AcNotice2GoStoresDM)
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
            If (Not (ds.Tables("AcNotice2GoStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcNotice2GoStoreDataTable(ds.Tables("AcNotice2GoStore")))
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
        Me.tableAcNotice2GoStore = CType(MyBase.Tables("AcNotice2GoStore"),AcNotice2GoStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcNotice2GoStore) Is Nothing) Then
                Me.tableAcNotice2GoStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims24270AcNotice2GoStoresDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcNotice2GoStore = New AcNotice2GoStoreDataTable()
        MyBase.Tables.Add(Me.tableAcNotice2GoStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcNotice2GoStore() As Boolean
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
        Dim ds As ims24270AcNotice2GoStoresDM = New ims24270AcNotice2GoStoresDM()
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
    Public Delegate Sub AcNotice2GoStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcNotice2GoStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcNotice2GoStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcNotice2GoStoreRow)
        
        Private columnAcNotice2GoStoreID As Global.System.Data.DataColumn
        
        Private columnAcNotice2GoStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnNotice2GoBaseUrl As Global.System.Data.DataColumn
        
        Private columnNotice2GoNewUserEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoEditUserEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoRemoveUserEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoSendNotificationEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoGetNotificationResultEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoClientID As Global.System.Data.DataColumn
        
        Private columnNotice2GoClientSecret As Global.System.Data.DataColumn
        
        Private columnNotice2GoTenantId As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnNotice2GoGetTokenEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoRefreshTokenEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoAccessToken As Global.System.Data.DataColumn
        
        Private columnNotice2GoRefreshToken As Global.System.Data.DataColumn
        
        Private columnNotice2GoAccessTokenExpiresOn As Global.System.Data.DataColumn
        
        Private columnNotice2GoRefreshTokenExpiresOn As Global.System.Data.DataColumn
        
        Private columnNotice2GoCancelNotificationEndPoint As Global.System.Data.DataColumn
        
        Private columnParentDBName As Global.System.Data.DataColumn
        
        Private columnLicExpiredDT As Global.System.Data.DataColumn
        
        Private columnLicNum2FASubsc As Global.System.Data.DataColumn
        
        Private columnLicNumActionApprovalSubsc As Global.System.Data.DataColumn
        
        Private columnLicNumNotificationGalsaRoSubsc As Global.System.Data.DataColumn
        
        Private columnNotice2GoSendNotificationGalsaRoEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoGetTenantEndPoint As Global.System.Data.DataColumn
        
        Private columnNotice2GoSendCashOutAlertEndPoint As Global.System.Data.DataColumn
        
        Private columnLicNum2FASubscUsed As Global.System.Data.DataColumn
        
        Private columnLicNumActionApprovalSubscUsed As Global.System.Data.DataColumn
        
        Private columnLicNumNotificationGalsaRoSubscUsed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcNotice2GoStore"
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
        Public ReadOnly Property AcNotice2GoStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcNotice2GoStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcNotice2GoStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcNotice2GoStoreDesc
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
        Public ReadOnly Property Notice2GoBaseUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoBaseUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoNewUserEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoNewUserEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoEditUserEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoEditUserEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoRemoveUserEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoRemoveUserEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoSendNotificationEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoSendNotificationEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoGetNotificationResultEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoGetNotificationResultEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoTenantIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoTenantId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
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
        Public ReadOnly Property Notice2GoGetTokenEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoGetTokenEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoRefreshTokenEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoRefreshTokenEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoAccessTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoAccessToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoRefreshTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoRefreshToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoAccessTokenExpiresOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoAccessTokenExpiresOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoRefreshTokenExpiresOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoRefreshTokenExpiresOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoCancelNotificationEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoCancelNotificationEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParentDBNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentDBName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicExpiredDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicExpiredDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicNum2FASubscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicNum2FASubsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicNumActionApprovalSubscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicNumActionApprovalSubsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicNumNotificationGalsaRoSubscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicNumNotificationGalsaRoSubsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoSendNotificationGalsaRoEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoSendNotificationGalsaRoEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoGetTenantEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoGetTenantEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Notice2GoSendCashOutAlertEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotice2GoSendCashOutAlertEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicNum2FASubscUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicNum2FASubscUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicNumActionApprovalSubscUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicNumActionApprovalSubscUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicNumNotificationGalsaRoSubscUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicNumNotificationGalsaRoSubscUsed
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcNotice2GoStoreRow
            Get
                Return CType(Me.Rows(index),AcNotice2GoStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowChanging As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowChanged As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowDeleting As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowDeleted As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcNotice2GoStoreRow(ByVal row As AcNotice2GoStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcNotice2GoStoreRow( _
                    ByVal AcNotice2GoStoreID As String,  _
                    ByVal AcNotice2GoStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal Notice2GoBaseUrl As String,  _
                    ByVal Notice2GoNewUserEndPoint As String,  _
                    ByVal Notice2GoEditUserEndPoint As String,  _
                    ByVal Notice2GoRemoveUserEndPoint As String,  _
                    ByVal Notice2GoSendNotificationEndPoint As String,  _
                    ByVal Notice2GoGetNotificationResultEndPoint As String,  _
                    ByVal Notice2GoClientID As String,  _
                    ByVal Notice2GoClientSecret As String,  _
                    ByVal Notice2GoTenantId As String,  _
                    ByVal IsActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal Notice2GoGetTokenEndPoint As String,  _
                    ByVal Notice2GoRefreshTokenEndPoint As String,  _
                    ByVal Notice2GoAccessToken As String,  _
                    ByVal Notice2GoRefreshToken As String,  _
                    ByVal Notice2GoAccessTokenExpiresOn As Date,  _
                    ByVal Notice2GoRefreshTokenExpiresOn As Date,  _
                    ByVal Notice2GoCancelNotificationEndPoint As String,  _
                    ByVal ParentDBName As String,  _
                    ByVal LicExpiredDT As Date,  _
                    ByVal LicNum2FASubsc As Integer,  _
                    ByVal LicNumActionApprovalSubsc As Integer,  _
                    ByVal LicNumNotificationGalsaRoSubsc As Integer,  _
                    ByVal Notice2GoSendNotificationGalsaRoEndPoint As String,  _
                    ByVal Notice2GoGetTenantEndPoint As String,  _
                    ByVal Notice2GoSendCashOutAlertEndPoint As String,  _
                    ByVal LicNum2FASubscUsed As Integer,  _
                    ByVal LicNumActionApprovalSubscUsed As Integer,  _
                    ByVal LicNumNotificationGalsaRoSubscUsed As Integer) As AcNotice2GoStoreRow
            Dim rowAcNotice2GoStoreRow As AcNotice2GoStoreRow = CType(Me.NewRow,AcNotice2GoStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcNotice2GoStoreID, AcNotice2GoStoreDesc, AcCompanyID, Notice2GoBaseUrl, Notice2GoNewUserEndPoint, Notice2GoEditUserEndPoint, Notice2GoRemoveUserEndPoint, Notice2GoSendNotificationEndPoint, Notice2GoGetNotificationResultEndPoint, Notice2GoClientID, Notice2GoClientSecret, Notice2GoTenantId, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, Notice2GoGetTokenEndPoint, Notice2GoRefreshTokenEndPoint, Notice2GoAccessToken, Notice2GoRefreshToken, Notice2GoAccessTokenExpiresOn, Notice2GoRefreshTokenExpiresOn, Notice2GoCancelNotificationEndPoint, ParentDBName, LicExpiredDT, LicNum2FASubsc, LicNumActionApprovalSubsc, LicNumNotificationGalsaRoSubsc, Notice2GoSendNotificationGalsaRoEndPoint, Notice2GoGetTenantEndPoint, Notice2GoSendCashOutAlertEndPoint, LicNum2FASubscUsed, LicNumActionApprovalSubscUsed, LicNumNotificationGalsaRoSubscUsed}
            rowAcNotice2GoStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcNotice2GoStoreRow)
            Return rowAcNotice2GoStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcNotice2GoStoreID(ByVal AcNotice2GoStoreID As String) As AcNotice2GoStoreRow
            Return CType(Me.Rows.Find(New Object() {AcNotice2GoStoreID}),AcNotice2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcNotice2GoStoreDataTable = CType(MyBase.Clone,AcNotice2GoStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcNotice2GoStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcNotice2GoStoreID = MyBase.Columns("AcNotice2GoStoreID")
            Me.columnAcNotice2GoStoreDesc = MyBase.Columns("AcNotice2GoStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnNotice2GoBaseUrl = MyBase.Columns("Notice2GoBaseUrl")
            Me.columnNotice2GoNewUserEndPoint = MyBase.Columns("Notice2GoNewUserEndPoint")
            Me.columnNotice2GoEditUserEndPoint = MyBase.Columns("Notice2GoEditUserEndPoint")
            Me.columnNotice2GoRemoveUserEndPoint = MyBase.Columns("Notice2GoRemoveUserEndPoint")
            Me.columnNotice2GoSendNotificationEndPoint = MyBase.Columns("Notice2GoSendNotificationEndPoint")
            Me.columnNotice2GoGetNotificationResultEndPoint = MyBase.Columns("Notice2GoGetNotificationResultEndPoint")
            Me.columnNotice2GoClientID = MyBase.Columns("Notice2GoClientID")
            Me.columnNotice2GoClientSecret = MyBase.Columns("Notice2GoClientSecret")
            Me.columnNotice2GoTenantId = MyBase.Columns("Notice2GoTenantId")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnNotice2GoGetTokenEndPoint = MyBase.Columns("Notice2GoGetTokenEndPoint")
            Me.columnNotice2GoRefreshTokenEndPoint = MyBase.Columns("Notice2GoRefreshTokenEndPoint")
            Me.columnNotice2GoAccessToken = MyBase.Columns("Notice2GoAccessToken")
            Me.columnNotice2GoRefreshToken = MyBase.Columns("Notice2GoRefreshToken")
            Me.columnNotice2GoAccessTokenExpiresOn = MyBase.Columns("Notice2GoAccessTokenExpiresOn")
            Me.columnNotice2GoRefreshTokenExpiresOn = MyBase.Columns("Notice2GoRefreshTokenExpiresOn")
            Me.columnNotice2GoCancelNotificationEndPoint = MyBase.Columns("Notice2GoCancelNotificationEndPoint")
            Me.columnParentDBName = MyBase.Columns("ParentDBName")
            Me.columnLicExpiredDT = MyBase.Columns("LicExpiredDT")
            Me.columnLicNum2FASubsc = MyBase.Columns("LicNum2FASubsc")
            Me.columnLicNumActionApprovalSubsc = MyBase.Columns("LicNumActionApprovalSubsc")
            Me.columnLicNumNotificationGalsaRoSubsc = MyBase.Columns("LicNumNotificationGalsaRoSubsc")
            Me.columnNotice2GoSendNotificationGalsaRoEndPoint = MyBase.Columns("Notice2GoSendNotificationGalsaRoEndPoint")
            Me.columnNotice2GoGetTenantEndPoint = MyBase.Columns("Notice2GoGetTenantEndPoint")
            Me.columnNotice2GoSendCashOutAlertEndPoint = MyBase.Columns("Notice2GoSendCashOutAlertEndPoint")
            Me.columnLicNum2FASubscUsed = MyBase.Columns("LicNum2FASubscUsed")
            Me.columnLicNumActionApprovalSubscUsed = MyBase.Columns("LicNumActionApprovalSubscUsed")
            Me.columnLicNumNotificationGalsaRoSubscUsed = MyBase.Columns("LicNumNotificationGalsaRoSubscUsed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcNotice2GoStoreID = New Global.System.Data.DataColumn("AcNotice2GoStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotice2GoStoreID)
            Me.columnAcNotice2GoStoreDesc = New Global.System.Data.DataColumn("AcNotice2GoStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotice2GoStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnNotice2GoBaseUrl = New Global.System.Data.DataColumn("Notice2GoBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoBaseUrl)
            Me.columnNotice2GoNewUserEndPoint = New Global.System.Data.DataColumn("Notice2GoNewUserEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoNewUserEndPoint)
            Me.columnNotice2GoEditUserEndPoint = New Global.System.Data.DataColumn("Notice2GoEditUserEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoEditUserEndPoint)
            Me.columnNotice2GoRemoveUserEndPoint = New Global.System.Data.DataColumn("Notice2GoRemoveUserEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoRemoveUserEndPoint)
            Me.columnNotice2GoSendNotificationEndPoint = New Global.System.Data.DataColumn("Notice2GoSendNotificationEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoSendNotificationEndPoint)
            Me.columnNotice2GoGetNotificationResultEndPoint = New Global.System.Data.DataColumn("Notice2GoGetNotificationResultEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoGetNotificationResultEndPoint)
            Me.columnNotice2GoClientID = New Global.System.Data.DataColumn("Notice2GoClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoClientID)
            Me.columnNotice2GoClientSecret = New Global.System.Data.DataColumn("Notice2GoClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoClientSecret)
            Me.columnNotice2GoTenantId = New Global.System.Data.DataColumn("Notice2GoTenantId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoTenantId)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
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
            Me.columnNotice2GoGetTokenEndPoint = New Global.System.Data.DataColumn("Notice2GoGetTokenEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoGetTokenEndPoint)
            Me.columnNotice2GoRefreshTokenEndPoint = New Global.System.Data.DataColumn("Notice2GoRefreshTokenEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoRefreshTokenEndPoint)
            Me.columnNotice2GoAccessToken = New Global.System.Data.DataColumn("Notice2GoAccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoAccessToken)
            Me.columnNotice2GoRefreshToken = New Global.System.Data.DataColumn("Notice2GoRefreshToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoRefreshToken)
            Me.columnNotice2GoAccessTokenExpiresOn = New Global.System.Data.DataColumn("Notice2GoAccessTokenExpiresOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoAccessTokenExpiresOn)
            Me.columnNotice2GoRefreshTokenExpiresOn = New Global.System.Data.DataColumn("Notice2GoRefreshTokenExpiresOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoRefreshTokenExpiresOn)
            Me.columnNotice2GoCancelNotificationEndPoint = New Global.System.Data.DataColumn("Notice2GoCancelNotificationEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoCancelNotificationEndPoint)
            Me.columnParentDBName = New Global.System.Data.DataColumn("ParentDBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentDBName)
            Me.columnLicExpiredDT = New Global.System.Data.DataColumn("LicExpiredDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicExpiredDT)
            Me.columnLicNum2FASubsc = New Global.System.Data.DataColumn("LicNum2FASubsc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNum2FASubsc)
            Me.columnLicNumActionApprovalSubsc = New Global.System.Data.DataColumn("LicNumActionApprovalSubsc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNumActionApprovalSubsc)
            Me.columnLicNumNotificationGalsaRoSubsc = New Global.System.Data.DataColumn("LicNumNotificationGalsaRoSubsc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNumNotificationGalsaRoSubsc)
            Me.columnNotice2GoSendNotificationGalsaRoEndPoint = New Global.System.Data.DataColumn("Notice2GoSendNotificationGalsaRoEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoSendNotificationGalsaRoEndPoint)
            Me.columnNotice2GoGetTenantEndPoint = New Global.System.Data.DataColumn("Notice2GoGetTenantEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoGetTenantEndPoint)
            Me.columnNotice2GoSendCashOutAlertEndPoint = New Global.System.Data.DataColumn("Notice2GoSendCashOutAlertEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoSendCashOutAlertEndPoint)
            Me.columnLicNum2FASubscUsed = New Global.System.Data.DataColumn("LicNum2FASubscUsed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNum2FASubscUsed)
            Me.columnLicNumActionApprovalSubscUsed = New Global.System.Data.DataColumn("LicNumActionApprovalSubscUsed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNumActionApprovalSubscUsed)
            Me.columnLicNumNotificationGalsaRoSubscUsed = New Global.System.Data.DataColumn("LicNumNotificationGalsaRoSubscUsed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNumNotificationGalsaRoSubscUsed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcNotice2GoStoreID}, true))
            Me.columnAcNotice2GoStoreID.AllowDBNull = false
            Me.columnAcNotice2GoStoreID.Unique = true
            Me.columnAcNotice2GoStoreID.MaxLength = 40
            Me.columnAcNotice2GoStoreDesc.AllowDBNull = false
            Me.columnAcNotice2GoStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnNotice2GoBaseUrl.AllowDBNull = false
            Me.columnNotice2GoBaseUrl.MaxLength = 1000
            Me.columnNotice2GoNewUserEndPoint.AllowDBNull = false
            Me.columnNotice2GoNewUserEndPoint.MaxLength = 500
            Me.columnNotice2GoEditUserEndPoint.AllowDBNull = false
            Me.columnNotice2GoEditUserEndPoint.MaxLength = 500
            Me.columnNotice2GoRemoveUserEndPoint.AllowDBNull = false
            Me.columnNotice2GoRemoveUserEndPoint.MaxLength = 500
            Me.columnNotice2GoSendNotificationEndPoint.AllowDBNull = false
            Me.columnNotice2GoSendNotificationEndPoint.MaxLength = 500
            Me.columnNotice2GoGetNotificationResultEndPoint.AllowDBNull = false
            Me.columnNotice2GoGetNotificationResultEndPoint.MaxLength = 500
            Me.columnNotice2GoClientID.AllowDBNull = false
            Me.columnNotice2GoClientID.MaxLength = 350
            Me.columnNotice2GoClientSecret.MaxLength = 100
            Me.columnNotice2GoTenantId.AllowDBNull = false
            Me.columnNotice2GoTenantId.MaxLength = 40
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnNotice2GoGetTokenEndPoint.AllowDBNull = false
            Me.columnNotice2GoGetTokenEndPoint.MaxLength = 500
            Me.columnNotice2GoRefreshTokenEndPoint.AllowDBNull = false
            Me.columnNotice2GoRefreshTokenEndPoint.MaxLength = 500
            Me.columnNotice2GoAccessToken.MaxLength = 2147483647
            Me.columnNotice2GoRefreshToken.MaxLength = 2147483647
            Me.columnNotice2GoCancelNotificationEndPoint.AllowDBNull = false
            Me.columnNotice2GoCancelNotificationEndPoint.Caption = " Notification Cancellation Endpoint"
            Me.columnParentDBName.Caption = "Owner Database"
            Me.columnParentDBName.MaxLength = 200
            Me.columnLicNumNotificationGalsaRoSubsc.DefaultValue = CType(0,Integer)
            Me.columnNotice2GoSendNotificationGalsaRoEndPoint.AllowDBNull = false
            Me.columnNotice2GoSendNotificationGalsaRoEndPoint.MaxLength = 500
            Me.columnNotice2GoGetTenantEndPoint.AllowDBNull = false
            Me.columnNotice2GoGetTenantEndPoint.MaxLength = 500
            Me.columnNotice2GoSendCashOutAlertEndPoint.AllowDBNull = false
            Me.columnNotice2GoSendCashOutAlertEndPoint.MaxLength = 500
            Me.columnLicNum2FASubscUsed.DefaultValue = CType(0,Integer)
            Me.columnLicNumActionApprovalSubscUsed.DefaultValue = CType(0,Integer)
            Me.columnLicNumNotificationGalsaRoSubscUsed.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcNotice2GoStoreRow() As AcNotice2GoStoreRow
            Return CType(Me.NewRow,AcNotice2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcNotice2GoStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcNotice2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcNotice2GoStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowChanged(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcNotice2GoStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowChanging(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcNotice2GoStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowDeleted(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcNotice2GoStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowDeleting(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcNotice2GoStoreRow(ByVal row As AcNotice2GoStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24270AcNotice2GoStoresDM = New ims24270AcNotice2GoStoresDM()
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
            attribute2.FixedValue = "AcNotice2GoStoreDataTable"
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
    Public Class AcNotice2GoStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcNotice2GoStore As AcNotice2GoStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcNotice2GoStore = CType(Me.Table,AcNotice2GoStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcNotice2GoStoreID() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.AcNotice2GoStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.AcNotice2GoStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcNotice2GoStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.AcNotice2GoStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.AcNotice2GoStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoBaseUrl() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoBaseUrlColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoBaseUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoNewUserEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoNewUserEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoNewUserEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoEditUserEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoEditUserEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoEditUserEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoRemoveUserEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoRemoveUserEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoRemoveUserEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoSendNotificationEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoSendNotificationEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoSendNotificationEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoGetNotificationResultEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoGetNotificationResultEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoGetNotificationResultEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoClientID() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoClientIDColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoClientSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notice2GoClientSecret' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoTenantId() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoTenantIdColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoTenantIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoGetTokenEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoGetTokenEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoGetTokenEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoRefreshTokenEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoAccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoAccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notice2GoAccessToken' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoAccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoRefreshToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notice2GoRefreshToken' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoAccessTokenExpiresOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoAccessTokenExpiresOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notice2GoAccessTokenExpiresOn' in table 'AcNotice2GoStore' is " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoAccessTokenExpiresOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoRefreshTokenExpiresOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenExpiresOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notice2GoRefreshTokenExpiresOn' in table 'AcNotice2GoStore' is " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenExpiresOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoCancelNotificationEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoCancelNotificationEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoCancelNotificationEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParentDBName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.ParentDBNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentDBName' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.ParentDBNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicExpiredDT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicExpiredDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicExpiredDT' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicExpiredDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicNum2FASubsc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicNum2FASubscColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNum2FASubsc' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicNum2FASubscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicNumActionApprovalSubsc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNumActionApprovalSubsc' in table 'AcNotice2GoStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicNumNotificationGalsaRoSubsc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNumNotificationGalsaRoSubsc' in table 'AcNotice2GoStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoSendNotificationGalsaRoEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoSendNotificationGalsaRoEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoSendNotificationGalsaRoEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoGetTenantEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoGetTenantEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoGetTenantEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notice2GoSendCashOutAlertEndPoint() As String
            Get
                Return CType(Me(Me.tableAcNotice2GoStore.Notice2GoSendCashOutAlertEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.Notice2GoSendCashOutAlertEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicNum2FASubscUsed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicNum2FASubscUsedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNum2FASubscUsed' in table 'AcNotice2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicNum2FASubscUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicNumActionApprovalSubscUsed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscUsedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNumActionApprovalSubscUsed' in table 'AcNotice2GoStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicNumNotificationGalsaRoSubscUsed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscUsedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNumNotificationGalsaRoSubscUsed' in table 'AcNotice2GoStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotice2GoClientSecretNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.Notice2GoClientSecretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotice2GoClientSecretNull()
            Me(Me.tableAcNotice2GoStore.Notice2GoClientSecretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcNotice2GoStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcNotice2GoStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcNotice2GoStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcNotice2GoStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotice2GoAccessTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.Notice2GoAccessTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotice2GoAccessTokenNull()
            Me(Me.tableAcNotice2GoStore.Notice2GoAccessTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotice2GoRefreshTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotice2GoRefreshTokenNull()
            Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotice2GoAccessTokenExpiresOnNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.Notice2GoAccessTokenExpiresOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotice2GoAccessTokenExpiresOnNull()
            Me(Me.tableAcNotice2GoStore.Notice2GoAccessTokenExpiresOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotice2GoRefreshTokenExpiresOnNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenExpiresOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotice2GoRefreshTokenExpiresOnNull()
            Me(Me.tableAcNotice2GoStore.Notice2GoRefreshTokenExpiresOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParentDBNameNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.ParentDBNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParentDBNameNull()
            Me(Me.tableAcNotice2GoStore.ParentDBNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicExpiredDTNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicExpiredDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicExpiredDTNull()
            Me(Me.tableAcNotice2GoStore.LicExpiredDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicNum2FASubscNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicNum2FASubscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicNum2FASubscNull()
            Me(Me.tableAcNotice2GoStore.LicNum2FASubscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicNumActionApprovalSubscNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicNumActionApprovalSubscNull()
            Me(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicNumNotificationGalsaRoSubscNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicNumNotificationGalsaRoSubscNull()
            Me(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicNum2FASubscUsedNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicNum2FASubscUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicNum2FASubscUsedNull()
            Me(Me.tableAcNotice2GoStore.LicNum2FASubscUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicNumActionApprovalSubscUsedNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicNumActionApprovalSubscUsedNull()
            Me(Me.tableAcNotice2GoStore.LicNumActionApprovalSubscUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicNumNotificationGalsaRoSubscUsedNull() As Boolean
            Return Me.IsNull(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicNumNotificationGalsaRoSubscUsedNull()
            Me(Me.tableAcNotice2GoStore.LicNumNotificationGalsaRoSubscUsedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcNotice2GoStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcNotice2GoStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcNotice2GoStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcNotice2GoStoreRow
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

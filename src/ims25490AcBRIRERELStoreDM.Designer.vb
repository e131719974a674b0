<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("ims25490AcBRIRERELStoreDM"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25490AcBRIRERELStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcBRIRERELStore As AcBRIRERELStoreDataTable
    
    Private tableAcSPPRHBDuitNowUser As AcSPPRHBDuitNowUserDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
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
            If (Not (ds.Tables("AcBRIRERELStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcBRIRERELStoreDataTable(ds.Tables("AcBRIRERELStore")))
            End If
            If (Not (ds.Tables("AcSPPRHBDuitNowUser")) Is Nothing) Then
                MyBase.Tables.Add(New AcSPPRHBDuitNowUserDataTable(ds.Tables("AcSPPRHBDuitNowUser")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcBRIRERELStore() As AcBRIRERELStoreDataTable
        Get
            Return Me.tableAcBRIRERELStore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSPPRHBDuitNowUser() As AcSPPRHBDuitNowUserDataTable
        Get
            Return Me.tableAcSPPRHBDuitNowUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25490AcBRIRERELStoreDM = CType(MyBase.Clone,ims25490AcBRIRERELStoreDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcBRIRERELStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcBRIRERELStoreDataTable(ds.Tables("AcBRIRERELStore")))
            End If
            If (Not (ds.Tables("AcSPPRHBDuitNowUser")) Is Nothing) Then
                MyBase.Tables.Add(New AcSPPRHBDuitNowUserDataTable(ds.Tables("AcSPPRHBDuitNowUser")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcBRIRERELStore = CType(MyBase.Tables("AcBRIRERELStore"),AcBRIRERELStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcBRIRERELStore) Is Nothing) Then
                Me.tableAcBRIRERELStore.InitVars
            End If
        End If
        Me.tableAcSPPRHBDuitNowUser = CType(MyBase.Tables("AcSPPRHBDuitNowUser"),AcSPPRHBDuitNowUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSPPRHBDuitNowUser) Is Nothing) Then
                Me.tableAcSPPRHBDuitNowUser.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25490AcBRIRERELStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcBRIRERELStore = New AcBRIRERELStoreDataTable()
        MyBase.Tables.Add(Me.tableAcBRIRERELStore)
        Me.tableAcSPPRHBDuitNowUser = New AcSPPRHBDuitNowUserDataTable()
        MyBase.Tables.Add(Me.tableAcSPPRHBDuitNowUser)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAcBRIRERELStore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Function ShouldSerializeAcSPPRHBDuitNowUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims25490AcBRIRERELStoreDM = New ims25490AcBRIRERELStoreDM()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub AcBRIRERELStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcBRIRERELStoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Delegate Sub AcSPPRHBDuitNowUserRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSPPRHBDuitNowUserRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcBRIRERELStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcBRIRERELStoreRow)
        
        Private columnAcBRIRERELStoreID As Global.System.Data.DataColumn
        
        Private columnAcBRIRERELStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnBRIRERELTenantID As Global.System.Data.DataColumn
        
        Private columnSPPAPIClientID As Global.System.Data.DataColumn
        
        Private columnSPPAPIClientSecret As Global.System.Data.DataColumn
        
        Private columnSPPAPIBaseUrl As Global.System.Data.DataColumn
        
        Private columnSPPAPIVersion As Global.System.Data.DataColumn
        
        Private columnBRIRERELGetTokenEndPoint As Global.System.Data.DataColumn
        
        Private columnBRIRERELRefreshTokenEndPoint As Global.System.Data.DataColumn
        
        Private columnBRIRERELGetUsersEndPoint As Global.System.Data.DataColumn
        
        Private columnSPPRHBDuitNowQRImageEndPoint As Global.System.Data.DataColumn
        
        Private columnSPPRHBDuitNowQRTransactionInquiryEndPoint As Global.System.Data.DataColumn
        
        Private columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnBRIRERELGetRHBReflexTokenEndPoint As Global.System.Data.DataColumn
        
        Private columnBRIRERELGetActiveRHBUsersEndPoint As Global.System.Data.DataColumn
        
        Private columnLastSyncDate As Global.System.Data.DataColumn
        
        Private columnSPPRHBRefundTransactionEndPoint As Global.System.Data.DataColumn
        
        Private columnSPPRHBCheckRefundStatusEndPoint As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcBRIRERELStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AcBRIRERELStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBRIRERELStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AcBRIRERELStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBRIRERELStoreDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELTenantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELTenantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPAPIClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPAPIClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPAPIClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPAPIClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPAPIBaseUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPAPIBaseUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPAPIVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPAPIVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELGetTokenEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELGetTokenEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELRefreshTokenEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELRefreshTokenEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELGetUsersEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELGetUsersEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPRHBDuitNowQRImageEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPRHBDuitNowQRImageEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPRHBDuitNowQRTransactionInquiryEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELGetRHBReflexTokenEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELGetRHBReflexTokenEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELGetActiveRHBUsersEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELGetActiveRHBUsersEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LastSyncDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastSyncDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPRHBRefundTransactionEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPRHBRefundTransactionEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPPRHBCheckRefundStatusEndPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPPRHBCheckRefundStatusEndPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcBRIRERELStoreRow
            Get
                Return CType(Me.Rows(index),AcBRIRERELStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcBRIRERELStoreRowChanging As AcBRIRERELStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcBRIRERELStoreRowChanged As AcBRIRERELStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcBRIRERELStoreRowDeleting As AcBRIRERELStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcBRIRERELStoreRowDeleted As AcBRIRERELStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddAcBRIRERELStoreRow(ByVal row As AcBRIRERELStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddAcBRIRERELStoreRow( _
                    ByVal AcBRIRERELStoreID As String,  _
                    ByVal AcBRIRERELStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal BRIRERELTenantID As String,  _
                    ByVal SPPAPIClientID As String,  _
                    ByVal SPPAPIClientSecret As String,  _
                    ByVal SPPAPIBaseUrl As String,  _
                    ByVal SPPAPIVersion As String,  _
                    ByVal BRIRERELGetTokenEndPoint As String,  _
                    ByVal BRIRERELRefreshTokenEndPoint As String,  _
                    ByVal BRIRERELGetUsersEndPoint As String,  _
                    ByVal SPPRHBDuitNowQRImageEndPoint As String,  _
                    ByVal SPPRHBDuitNowQRTransactionInquiryEndPoint As String,  _
                    ByVal SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal BRIRERELGetRHBReflexTokenEndPoint As String,  _
                    ByVal BRIRERELGetActiveRHBUsersEndPoint As String,  _
                    ByVal LastSyncDate As Date,  _
                    ByVal SPPRHBRefundTransactionEndPoint As String,  _
                    ByVal SPPRHBCheckRefundStatusEndPoint As String) As AcBRIRERELStoreRow
            Dim rowAcBRIRERELStoreRow As AcBRIRERELStoreRow = CType(Me.NewRow,AcBRIRERELStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcBRIRERELStoreID, AcBRIRERELStoreDesc, AcCompanyID, IsActive, BRIRERELTenantID, SPPAPIClientID, SPPAPIClientSecret, SPPAPIBaseUrl, SPPAPIVersion, BRIRERELGetTokenEndPoint, BRIRERELRefreshTokenEndPoint, BRIRERELGetUsersEndPoint, SPPRHBDuitNowQRImageEndPoint, SPPRHBDuitNowQRTransactionInquiryEndPoint, SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint, CreateBy, CreateDate, EditBy, EditDate, Stamp, BRIRERELGetRHBReflexTokenEndPoint, BRIRERELGetActiveRHBUsersEndPoint, LastSyncDate, SPPRHBRefundTransactionEndPoint, SPPRHBCheckRefundStatusEndPoint}
            rowAcBRIRERELStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcBRIRERELStoreRow)
            Return rowAcBRIRERELStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByAcBRIRERELStoreID(ByVal AcBRIRERELStoreID As String) As AcBRIRERELStoreRow
            Return CType(Me.Rows.Find(New Object() {AcBRIRERELStoreID}),AcBRIRERELStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcBRIRERELStoreDataTable = CType(MyBase.Clone,AcBRIRERELStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcBRIRERELStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcBRIRERELStoreID = MyBase.Columns("AcBRIRERELStoreID")
            Me.columnAcBRIRERELStoreDesc = MyBase.Columns("AcBRIRERELStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnBRIRERELTenantID = MyBase.Columns("BRIRERELTenantID")
            Me.columnSPPAPIClientID = MyBase.Columns("SPPAPIClientID")
            Me.columnSPPAPIClientSecret = MyBase.Columns("SPPAPIClientSecret")
            Me.columnSPPAPIBaseUrl = MyBase.Columns("SPPAPIBaseUrl")
            Me.columnSPPAPIVersion = MyBase.Columns("SPPAPIVersion")
            Me.columnBRIRERELGetTokenEndPoint = MyBase.Columns("BRIRERELGetTokenEndPoint")
            Me.columnBRIRERELRefreshTokenEndPoint = MyBase.Columns("BRIRERELRefreshTokenEndPoint")
            Me.columnBRIRERELGetUsersEndPoint = MyBase.Columns("BRIRERELGetUsersEndPoint")
            Me.columnSPPRHBDuitNowQRImageEndPoint = MyBase.Columns("SPPRHBDuitNowQRImageEndPoint")
            Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint = MyBase.Columns("SPPRHBDuitNowQRTransactionInquiryEndPoint")
            Me.columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint = MyBase.Columns("SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnBRIRERELGetRHBReflexTokenEndPoint = MyBase.Columns("BRIRERELGetRHBReflexTokenEndPoint")
            Me.columnBRIRERELGetActiveRHBUsersEndPoint = MyBase.Columns("BRIRERELGetActiveRHBUsersEndPoint")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
            Me.columnSPPRHBRefundTransactionEndPoint = MyBase.Columns("SPPRHBRefundTransactionEndPoint")
            Me.columnSPPRHBCheckRefundStatusEndPoint = MyBase.Columns("SPPRHBCheckRefundStatusEndPoint")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcBRIRERELStoreID = New Global.System.Data.DataColumn("AcBRIRERELStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreID)
            Me.columnAcBRIRERELStoreDesc = New Global.System.Data.DataColumn("AcBRIRERELStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnBRIRERELTenantID = New Global.System.Data.DataColumn("BRIRERELTenantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELTenantID)
            Me.columnSPPAPIClientID = New Global.System.Data.DataColumn("SPPAPIClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPAPIClientID)
            Me.columnSPPAPIClientSecret = New Global.System.Data.DataColumn("SPPAPIClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPAPIClientSecret)
            Me.columnSPPAPIBaseUrl = New Global.System.Data.DataColumn("SPPAPIBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPAPIBaseUrl)
            Me.columnSPPAPIVersion = New Global.System.Data.DataColumn("SPPAPIVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPAPIVersion)
            Me.columnBRIRERELGetTokenEndPoint = New Global.System.Data.DataColumn("BRIRERELGetTokenEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELGetTokenEndPoint)
            Me.columnBRIRERELRefreshTokenEndPoint = New Global.System.Data.DataColumn("BRIRERELRefreshTokenEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELRefreshTokenEndPoint)
            Me.columnBRIRERELGetUsersEndPoint = New Global.System.Data.DataColumn("BRIRERELGetUsersEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELGetUsersEndPoint)
            Me.columnSPPRHBDuitNowQRImageEndPoint = New Global.System.Data.DataColumn("SPPRHBDuitNowQRImageEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPRHBDuitNowQRImageEndPoint)
            Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint = New Global.System.Data.DataColumn("SPPRHBDuitNowQRTransactionInquiryEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint)
            Me.columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint = New Global.System.Data.DataColumn("SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoi"& _ 
                    "nt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint)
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
            Me.columnBRIRERELGetRHBReflexTokenEndPoint = New Global.System.Data.DataColumn("BRIRERELGetRHBReflexTokenEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELGetRHBReflexTokenEndPoint)
            Me.columnBRIRERELGetActiveRHBUsersEndPoint = New Global.System.Data.DataColumn("BRIRERELGetActiveRHBUsersEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELGetActiveRHBUsersEndPoint)
            Me.columnLastSyncDate = New Global.System.Data.DataColumn("LastSyncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDate)
            Me.columnSPPRHBRefundTransactionEndPoint = New Global.System.Data.DataColumn("SPPRHBRefundTransactionEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPRHBRefundTransactionEndPoint)
            Me.columnSPPRHBCheckRefundStatusEndPoint = New Global.System.Data.DataColumn("SPPRHBCheckRefundStatusEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPPRHBCheckRefundStatusEndPoint)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcBRIRERELStore", New Global.System.Data.DataColumn() {Me.columnAcBRIRERELStoreID}, true))
            Me.columnAcBRIRERELStoreID.AllowDBNull = false
            Me.columnAcBRIRERELStoreID.Unique = true
            Me.columnAcBRIRERELStoreID.Caption = "Store ID"
            Me.columnAcBRIRERELStoreID.MaxLength = 20
            Me.columnAcBRIRERELStoreDesc.AllowDBNull = false
            Me.columnAcBRIRERELStoreDesc.Caption = "Description"
            Me.columnAcBRIRERELStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.DefaultValue = "Y"
            Me.columnIsActive.MaxLength = 1
            Me.columnBRIRERELTenantID.AllowDBNull = false
            Me.columnBRIRERELTenantID.Caption = "BRIREREL Tenant ID"
            Me.columnBRIRERELTenantID.MaxLength = 40
            Me.columnSPPAPIClientID.AllowDBNull = false
            Me.columnSPPAPIClientID.Caption = "BRIREREL API Client ID"
            Me.columnSPPAPIClientID.MaxLength = 40
            Me.columnSPPAPIClientSecret.AllowDBNull = false
            Me.columnSPPAPIClientSecret.Caption = "BRIREREL API Client Secret"
            Me.columnSPPAPIBaseUrl.AllowDBNull = false
            Me.columnSPPAPIBaseUrl.Caption = "BRIREREL API Base Url"
            Me.columnSPPAPIBaseUrl.MaxLength = 1000
            Me.columnSPPAPIVersion.AllowDBNull = false
            Me.columnSPPAPIVersion.Caption = "BRIREREL API Version"
            Me.columnSPPAPIVersion.MaxLength = 20
            Me.columnBRIRERELGetTokenEndPoint.AllowDBNull = false
            Me.columnBRIRERELGetTokenEndPoint.Caption = "BRIREREL Get Token Endpoint"
            Me.columnBRIRERELGetTokenEndPoint.MaxLength = 100
            Me.columnBRIRERELRefreshTokenEndPoint.AllowDBNull = false
            Me.columnBRIRERELRefreshTokenEndPoint.Caption = "BRIREREL Refresh Token Endpoint"
            Me.columnBRIRERELRefreshTokenEndPoint.MaxLength = 1000
            Me.columnBRIRERELGetUsersEndPoint.AllowDBNull = false
            Me.columnBRIRERELGetUsersEndPoint.Caption = "BRIREREL Get Users Endpoint"
            Me.columnBRIRERELGetUsersEndPoint.MaxLength = 1000
            Me.columnSPPRHBDuitNowQRImageEndPoint.AllowDBNull = false
            Me.columnSPPRHBDuitNowQRImageEndPoint.Caption = "BRIREREL RHB DuitNow QR Image Endpoint"
            Me.columnSPPRHBDuitNowQRImageEndPoint.MaxLength = 1000
            Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint.AllowDBNull = false
            Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint.Caption = "BRIREREL RHB DuitNow QR Transaction Inquiry Endpoint"
            Me.columnSPPRHBDuitNowQRTransactionInquiryEndPoint.MaxLength = 1000
            Me.columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint.AllowDBNull = false
            Me.columnSPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint.MaxLength = 1000
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            Me.columnBRIRERELGetRHBReflexTokenEndPoint.AllowDBNull = false
            Me.columnBRIRERELGetRHBReflexTokenEndPoint.Caption = "BRIREREL Get RHB DuitNow Access Token Endpoint"
            Me.columnBRIRERELGetRHBReflexTokenEndPoint.DefaultValue = "/Functions/GetRHBReflexToken"
            Me.columnBRIRERELGetRHBReflexTokenEndPoint.MaxLength = 1000
            Me.columnBRIRERELGetActiveRHBUsersEndPoint.AllowDBNull = false
            Me.columnBRIRERELGetActiveRHBUsersEndPoint.Caption = "BRIREREL Get Active RHB DuitNow Users Endpoint"
            Me.columnBRIRERELGetActiveRHBUsersEndPoint.DefaultValue = "/Functions/GetActiveRHBUsers"
            Me.columnBRIRERELGetActiveRHBUsersEndPoint.MaxLength = 1000
            Me.columnLastSyncDate.Caption = "Last Sync Date"
            Me.columnSPPRHBRefundTransactionEndPoint.AllowDBNull = false
            Me.columnSPPRHBRefundTransactionEndPoint.Caption = "BRIREREL RHB Refund Transaction Endpoint"
            Me.columnSPPRHBRefundTransactionEndPoint.DefaultValue = "/RHBReflex/RefundTransaction"
            Me.columnSPPRHBRefundTransactionEndPoint.MaxLength = 1000
            Me.columnSPPRHBCheckRefundStatusEndPoint.AllowDBNull = false
            Me.columnSPPRHBCheckRefundStatusEndPoint.Caption = "BRIREREL RHB Check Refund Status Endpoint"
            Me.columnSPPRHBCheckRefundStatusEndPoint.DefaultValue = "/RHBReflex/CheckRefundStatus"
            Me.columnSPPRHBCheckRefundStatusEndPoint.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewAcBRIRERELStoreRow() As AcBRIRERELStoreRow
            Return CType(Me.NewRow,AcBRIRERELStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcBRIRERELStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcBRIRERELStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcBRIRERELStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcBRIRERELStoreRowChanged(Me, New AcBRIRERELStoreRowChangeEvent(CType(e.Row,AcBRIRERELStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcBRIRERELStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcBRIRERELStoreRowChanging(Me, New AcBRIRERELStoreRowChangeEvent(CType(e.Row,AcBRIRERELStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcBRIRERELStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcBRIRERELStoreRowDeleted(Me, New AcBRIRERELStoreRowChangeEvent(CType(e.Row,AcBRIRERELStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcBRIRERELStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcBRIRERELStoreRowDeleting(Me, New AcBRIRERELStoreRowChangeEvent(CType(e.Row,AcBRIRERELStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveAcBRIRERELStoreRow(ByVal row As AcBRIRERELStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25490AcBRIRERELStoreDM = New ims25490AcBRIRERELStoreDM()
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
            attribute2.FixedValue = "AcBRIRERELStoreDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcSPPRHBDuitNowUserDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSPPRHBDuitNowUserRow)
        
        Private columnAcSPPRHBDuitNowUserID As Global.System.Data.DataColumn
        
        Private columnAcBRIRERELStoreID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientID As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientSecret As Global.System.Data.DataColumn
        
        Private columnBRIRERELRoleID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowMerchantID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowOutletID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowOutletName As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowManagerID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowManagerName As Global.System.Data.DataColumn
        
        Private columnIsValidBRIRERELClientID As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientIDValidateDate As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSPPRHBDuitNowUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AcSPPRHBDuitNowUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSPPRHBDuitNowUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AcBRIRERELStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBRIRERELStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELRoleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELRoleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowMerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowOutletIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowOutletID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowOutletNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowOutletName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowManagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowManagerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowManagerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowManagerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property IsValidBRIRERELClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsValidBRIRERELClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BRIRERELClientIDValidateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELClientIDValidateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSPPRHBDuitNowUserRow
            Get
                Return CType(Me.Rows(index),AcSPPRHBDuitNowUserRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcSPPRHBDuitNowUserRowChanging As AcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcSPPRHBDuitNowUserRowChanged As AcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcSPPRHBDuitNowUserRowDeleting As AcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AcSPPRHBDuitNowUserRowDeleted As AcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddAcSPPRHBDuitNowUserRow(ByVal row As AcSPPRHBDuitNowUserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddAcSPPRHBDuitNowUserRow( _
                    ByVal AcSPPRHBDuitNowUserID As String,  _
                    ByVal AcBRIRERELStoreID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal IsActive As String,  _
                    ByVal BRIRERELClientID As String,  _
                    ByVal BRIRERELClientSecret As String,  _
                    ByVal BRIRERELRoleID As String,  _
                    ByVal RHBDuitNowMerchantID As String,  _
                    ByVal RHBDuitNowOutletID As String,  _
                    ByVal RHBDuitNowOutletName As String,  _
                    ByVal RHBDuitNowManagerID As String,  _
                    ByVal RHBDuitNowManagerName As String,  _
                    ByVal IsValidBRIRERELClientID As String,  _
                    ByVal BRIRERELClientIDValidateDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcSPPRHBDuitNowUserRow
            Dim rowAcSPPRHBDuitNowUserRow As AcSPPRHBDuitNowUserRow = CType(Me.NewRow,AcSPPRHBDuitNowUserRow)
            Dim columnValuesArray() As Object = New Object() {AcSPPRHBDuitNowUserID, AcBRIRERELStoreID, ItemNo, ItemDisplaySeq, AcCompanyID, ItemRemark1, IsActive, BRIRERELClientID, BRIRERELClientSecret, BRIRERELRoleID, RHBDuitNowMerchantID, RHBDuitNowOutletID, RHBDuitNowOutletName, RHBDuitNowManagerID, RHBDuitNowManagerName, IsValidBRIRERELClientID, BRIRERELClientIDValidateDate, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcSPPRHBDuitNowUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSPPRHBDuitNowUserRow)
            Return rowAcSPPRHBDuitNowUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByAcSPPRHBDuitNowUserID(ByVal AcSPPRHBDuitNowUserID As String) As AcSPPRHBDuitNowUserRow
            Return CType(Me.Rows.Find(New Object() {AcSPPRHBDuitNowUserID}),AcSPPRHBDuitNowUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSPPRHBDuitNowUserDataTable = CType(MyBase.Clone,AcSPPRHBDuitNowUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSPPRHBDuitNowUserDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSPPRHBDuitNowUserID = MyBase.Columns("AcSPPRHBDuitNowUserID")
            Me.columnAcBRIRERELStoreID = MyBase.Columns("AcBRIRERELStoreID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnBRIRERELClientID = MyBase.Columns("BRIRERELClientID")
            Me.columnBRIRERELClientSecret = MyBase.Columns("BRIRERELClientSecret")
            Me.columnBRIRERELRoleID = MyBase.Columns("BRIRERELRoleID")
            Me.columnRHBDuitNowMerchantID = MyBase.Columns("RHBDuitNowMerchantID")
            Me.columnRHBDuitNowOutletID = MyBase.Columns("RHBDuitNowOutletID")
            Me.columnRHBDuitNowOutletName = MyBase.Columns("RHBDuitNowOutletName")
            Me.columnRHBDuitNowManagerID = MyBase.Columns("RHBDuitNowManagerID")
            Me.columnRHBDuitNowManagerName = MyBase.Columns("RHBDuitNowManagerName")
            Me.columnIsValidBRIRERELClientID = MyBase.Columns("IsValidBRIRERELClientID")
            Me.columnBRIRERELClientIDValidateDate = MyBase.Columns("BRIRERELClientIDValidateDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSPPRHBDuitNowUserID = New Global.System.Data.DataColumn("AcSPPRHBDuitNowUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSPPRHBDuitNowUserID)
            Me.columnAcBRIRERELStoreID = New Global.System.Data.DataColumn("AcBRIRERELStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnBRIRERELClientID = New Global.System.Data.DataColumn("BRIRERELClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELClientID)
            Me.columnBRIRERELClientSecret = New Global.System.Data.DataColumn("BRIRERELClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELClientSecret)
            Me.columnBRIRERELRoleID = New Global.System.Data.DataColumn("BRIRERELRoleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELRoleID)
            Me.columnRHBDuitNowMerchantID = New Global.System.Data.DataColumn("RHBDuitNowMerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowMerchantID)
            Me.columnRHBDuitNowOutletID = New Global.System.Data.DataColumn("RHBDuitNowOutletID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowOutletID)
            Me.columnRHBDuitNowOutletName = New Global.System.Data.DataColumn("RHBDuitNowOutletName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowOutletName)
            Me.columnRHBDuitNowManagerID = New Global.System.Data.DataColumn("RHBDuitNowManagerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowManagerID)
            Me.columnRHBDuitNowManagerName = New Global.System.Data.DataColumn("RHBDuitNowManagerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowManagerName)
            Me.columnIsValidBRIRERELClientID = New Global.System.Data.DataColumn("IsValidBRIRERELClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsValidBRIRERELClientID)
            Me.columnBRIRERELClientIDValidateDate = New Global.System.Data.DataColumn("BRIRERELClientIDValidateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELClientIDValidateDate)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSPPRHBDuitNowUser", New Global.System.Data.DataColumn() {Me.columnAcSPPRHBDuitNowUserID}, true))
            Me.columnAcSPPRHBDuitNowUserID.AllowDBNull = false
            Me.columnAcSPPRHBDuitNowUserID.Unique = true
            Me.columnAcSPPRHBDuitNowUserID.Caption = "BRIREREL RHB DuitNow User ID"
            Me.columnAcSPPRHBDuitNowUserID.MaxLength = 40
            Me.columnAcBRIRERELStoreID.AllowDBNull = false
            Me.columnAcBRIRERELStoreID.Caption = "Store ID"
            Me.columnAcBRIRERELStoreID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnItemRemark1.Caption = "Remark"
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.DefaultValue = "Y"
            Me.columnIsActive.MaxLength = 1
            Me.columnBRIRERELClientID.Caption = "BRIREREL Client ID"
            Me.columnBRIRERELClientID.MaxLength = 40
            Me.columnBRIRERELClientSecret.Caption = "BRIREREL Client Secret"
            Me.columnBRIRERELRoleID.Caption = "BRIREREL Role ID"
            Me.columnRHBDuitNowMerchantID.Caption = "RHB DuitNow Merchant ID"
            Me.columnRHBDuitNowMerchantID.MaxLength = 255
            Me.columnRHBDuitNowOutletID.Caption = "RHB DuitNow Outlet ID"
            Me.columnRHBDuitNowOutletID.MaxLength = 255
            Me.columnRHBDuitNowOutletName.Caption = "RHB DuitNow Outlet Name"
            Me.columnRHBDuitNowOutletName.MaxLength = 255
            Me.columnRHBDuitNowManagerID.Caption = "RHB DuitNow Manager ID"
            Me.columnRHBDuitNowManagerID.MaxLength = 255
            Me.columnRHBDuitNowManagerName.Caption = "RHB DuitNow Manager Name"
            Me.columnRHBDuitNowManagerName.MaxLength = 255
            Me.columnIsValidBRIRERELClientID.AllowDBNull = false
            Me.columnIsValidBRIRERELClientID.Caption = "Is Valid BRIREREL Client ID"
            Me.columnIsValidBRIRERELClientID.DefaultValue = "N"
            Me.columnIsValidBRIRERELClientID.MaxLength = 1
            Me.columnBRIRERELClientIDValidateDate.Caption = "BRIREREL Client ID Validate Date"
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 200
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewAcSPPRHBDuitNowUserRow() As AcSPPRHBDuitNowUserRow
            Return CType(Me.NewRow,AcSPPRHBDuitNowUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSPPRHBDuitNowUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSPPRHBDuitNowUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSPPRHBDuitNowUserRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowUserRowChanged(Me, New AcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSPPRHBDuitNowUserRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowUserRowChanging(Me, New AcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSPPRHBDuitNowUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowUserRowDeleted(Me, New AcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSPPRHBDuitNowUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowUserRowDeleting(Me, New AcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveAcSPPRHBDuitNowUserRow(ByVal row As AcSPPRHBDuitNowUserRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25490AcBRIRERELStoreDM = New ims25490AcBRIRERELStoreDM()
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
            attribute2.FixedValue = "AcSPPRHBDuitNowUserDataTable"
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
    Public Class AcBRIRERELStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcBRIRERELStore As AcBRIRERELStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcBRIRERELStore = CType(Me.Table,AcBRIRERELStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcBRIRERELStoreID() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.AcBRIRERELStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.AcBRIRERELStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcBRIRERELStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.AcBRIRERELStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.AcBRIRERELStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELTenantID() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.BRIRERELTenantIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.BRIRERELTenantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPAPIClientID() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPAPIClientIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPAPIClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPAPIClientSecret() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPAPIClientSecretColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPAPIClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPAPIBaseUrl() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPAPIBaseUrlColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPAPIBaseUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPAPIVersion() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPAPIVersionColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPAPIVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELGetTokenEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.BRIRERELGetTokenEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.BRIRERELGetTokenEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELRefreshTokenEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.BRIRERELRefreshTokenEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.BRIRERELRefreshTokenEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELGetUsersEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.BRIRERELGetUsersEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.BRIRERELGetUsersEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPRHBDuitNowQRImageEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPRHBDuitNowQRImageEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPRHBDuitNowQRImageEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPRHBDuitNowQRTransactionInquiryEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPRHBDuitNowQRTransactionInquiryEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPRHBDuitNowQRTransactionInquiryEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPRHBDuitNowQRUpdateTransactionStatusInquiryEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELGetRHBReflexTokenEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.BRIRERELGetRHBReflexTokenEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.BRIRERELGetRHBReflexTokenEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELGetActiveRHBUsersEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.BRIRERELGetActiveRHBUsersEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.BRIRERELGetActiveRHBUsersEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcBRIRERELStore.LastSyncDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSyncDate' in table 'AcBRIRERELStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPRHBRefundTransactionEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPRHBRefundTransactionEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPRHBRefundTransactionEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPPRHBCheckRefundStatusEndPoint() As String
            Get
                Return CType(Me(Me.tableAcBRIRERELStore.SPPRHBCheckRefundStatusEndPointColumn),String)
            End Get
            Set
                Me(Me.tableAcBRIRERELStore.SPPRHBCheckRefundStatusEndPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsLastSyncDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBRIRERELStore.LastSyncDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetLastSyncDateNull()
            Me(Me.tableAcBRIRERELStore.LastSyncDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcSPPRHBDuitNowUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSPPRHBDuitNowUser As AcSPPRHBDuitNowUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSPPRHBDuitNowUser = CType(Me.Table,AcSPPRHBDuitNowUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcSPPRHBDuitNowUserID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.AcSPPRHBDuitNowUserIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.AcSPPRHBDuitNowUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcBRIRERELStoreID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.AcBRIRERELStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.AcBRIRERELStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientID' in table 'AcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELClientSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientSecret' in table 'AcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELRoleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELRoleID' in table 'AcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RHBDuitNowMerchantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowMerchantID' in table 'AcSPPRHBDuitNowUser' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RHBDuitNowOutletID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowOutletID' in table 'AcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RHBDuitNowOutletName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowOutletName' in table 'AcSPPRHBDuitNowUser' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RHBDuitNowManagerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowManagerID' in table 'AcSPPRHBDuitNowUser' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RHBDuitNowManagerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowManagerName' in table 'AcSPPRHBDuitNowUser' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsValidBRIRERELClientID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.IsValidBRIRERELClientIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.IsValidBRIRERELClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BRIRERELClientIDValidateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientIDValidateDate' in table 'AcSPPRHBDuitNowUser' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowUser.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowUser.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.ItemRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemRemark1Null()
            Me(Me.tableAcSPPRHBDuitNowUser.ItemRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBRIRERELClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBRIRERELClientIDNull()
            Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBRIRERELClientSecretNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBRIRERELClientSecretNull()
            Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBRIRERELRoleIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBRIRERELRoleIDNull()
            Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsRHBDuitNowMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetRHBDuitNowMerchantIDNull()
            Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsRHBDuitNowOutletIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetRHBDuitNowOutletIDNull()
            Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsRHBDuitNowOutletNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetRHBDuitNowOutletNameNull()
            Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsRHBDuitNowManagerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetRHBDuitNowManagerIDNull()
            Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsRHBDuitNowManagerNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetRHBDuitNowManagerNameNull()
            Me(Me.tableAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBRIRERELClientIDValidateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBRIRERELClientIDValidateDateNull()
            Me(Me.tableAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Class AcBRIRERELStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcBRIRERELStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New(ByVal row As AcBRIRERELStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Row() As AcBRIRERELStoreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
    Public Class AcSPPRHBDuitNowUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcSPPRHBDuitNowUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New(ByVal row As AcSPPRHBDuitNowUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Row() As AcSPPRHBDuitNowUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22460AcWeChatPayStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims22460AcWeChatPayStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcWeChatPayStore As AcWeChatPayStoreDataTable
    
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
            If (Not (ds.Tables("AcWeChatPayStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcWeChatPayStoreDataTable(ds.Tables("AcWeChatPayStore")))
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
    Public ReadOnly Property AcWeChatPayStore() As AcWeChatPayStoreDataTable
        Get
            Return Me.tableAcWeChatPayStore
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
        Dim cln As ims22460AcWeChatPayStoreDM = CType(MyBase.Clone,ims22460AcWeChatPayStoreDM)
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
            If (Not (ds.Tables("AcWeChatPayStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcWeChatPayStoreDataTable(ds.Tables("AcWeChatPayStore")))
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
        Me.tableAcWeChatPayStore = CType(MyBase.Tables("AcWeChatPayStore"),AcWeChatPayStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcWeChatPayStore) Is Nothing) Then
                Me.tableAcWeChatPayStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22460AcWeChatPayStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcWeChatPayStore = New AcWeChatPayStoreDataTable()
        MyBase.Tables.Add(Me.tableAcWeChatPayStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcWeChatPayStore() As Boolean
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
        Dim ds As ims22460AcWeChatPayStoreDM = New ims22460AcWeChatPayStoreDM()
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
    Public Delegate Sub AcWeChatPayStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcWeChatPayStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcWeChatPayStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWeChatPayStoreRow)
        
        Private columnAcWeChatPayStoreID As Global.System.Data.DataColumn
        
        Private columnAcWeChatPayStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnWeChatPayAppClientID As Global.System.Data.DataColumn
        
        Private columnWeChatPayAppClientSecret As Global.System.Data.DataColumn
        
        Private columnWeChatPayAuthorizeCode As Global.System.Data.DataColumn
        
        Private columnWeChatPayAccessToken As Global.System.Data.DataColumn
        
        Private columnAccessTokenExpireIn As Global.System.Data.DataColumn
        
        Private columnAccessTokenDateGenerated As Global.System.Data.DataColumn
        
        Private columnAccessTokenDateExpiry As Global.System.Data.DataColumn
        
        Private columnRefreshToken As Global.System.Data.DataColumn
        
        Private columnRefreshTokenExpireIn As Global.System.Data.DataColumn
        
        Private columnRefreshTokenDateGenerated As Global.System.Data.DataColumn
        
        Private columnRefreshTokenExpiryDate As Global.System.Data.DataColumn
        
        Private columnAccessTokenScope As Global.System.Data.DataColumn
        
        Private columnMerchantID As Global.System.Data.DataColumn
        
        Private columnMerchantCompanyName As Global.System.Data.DataColumn
        
        Private columnMerchantCompanyType As Global.System.Data.DataColumn
        
        Private columnMerchantCompanyLogoUrl As Global.System.Data.DataColumn
        
        Private columnMerchantRegistrationNumber As Global.System.Data.DataColumn
        
        Private columnMerchantBusinessCategory As Global.System.Data.DataColumn
        
        Private columnMerchantEstablishedAt As Global.System.Data.DataColumn
        
        Private columnMerchantCountryCode As Global.System.Data.DataColumn
        
        Private columnMerchantPhoneNumber As Global.System.Data.DataColumn
        
        Private columnMerchantAddressLine1 As Global.System.Data.DataColumn
        
        Private columnMerchantAddressLine2 As Global.System.Data.DataColumn
        
        Private columnMerchantPostCode As Global.System.Data.DataColumn
        
        Private columnMerchantCity As Global.System.Data.DataColumn
        
        Private columnMerchantCountry As Global.System.Data.DataColumn
        
        Private columnMerchantInvoiceAddressLine1 As Global.System.Data.DataColumn
        
        Private columnMerchantInvoiceAddressLine2 As Global.System.Data.DataColumn
        
        Private columnMerchantInvoicePostcode As Global.System.Data.DataColumn
        
        Private columnMerchantInvoiceCity As Global.System.Data.DataColumn
        
        Private columnMerchantInvoiceState As Global.System.Data.DataColumn
        
        Private columnMerchantInvoiceCountry As Global.System.Data.DataColumn
        
        Private columnMerchantIsActive As Global.System.Data.DataColumn
        
        Private columnMerchantStatus As Global.System.Data.DataColumn
        
        Private columnMerchantIsMasterMerchant As Global.System.Data.DataColumn
        
        Private columnMerchantMasterMerchantID As Global.System.Data.DataColumn
        
        Private columnMerchantIsPartner As Global.System.Data.DataColumn
        
        Private columnMerchantPartnerID As Global.System.Data.DataColumn
        
        Private columnMerchantGstNo As Global.System.Data.DataColumn
        
        Private columnMerchantCreatedAt As Global.System.Data.DataColumn
        
        Private columnMerchantUpdatedAt As Global.System.Data.DataColumn
        
        Private columnStoreID As Global.System.Data.DataColumn
        
        Private columnStoreName As Global.System.Data.DataColumn
        
        Private columnStoreAddressLine1 As Global.System.Data.DataColumn
        
        Private columnStoreAddressLine2 As Global.System.Data.DataColumn
        
        Private columnStorePostcode As Global.System.Data.DataColumn
        
        Private columnStoreState As Global.System.Data.DataColumn
        
        Private columnStoreCountry As Global.System.Data.DataColumn
        
        Private columnStoreCountryCode As Global.System.Data.DataColumn
        
        Private columnStorePhoneNumber As Global.System.Data.DataColumn
        
        Private columnStoreGeoLocationLatitude As Global.System.Data.DataColumn
        
        Private columnStoreGeoLocationLongtitude As Global.System.Data.DataColumn
        
        Private columnStoreStatus As Global.System.Data.DataColumn
        
        Private columnStoreIsDefault As Global.System.Data.DataColumn
        
        Private columnStoreCreatedAt As Global.System.Data.DataColumn
        
        Private columnStoreUpdatedAt As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnPrivateRSAKey As Global.System.Data.DataColumn
        
        Private columnIsSandBox As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcWeChatPayStore"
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
        Public ReadOnly Property AcWeChatPayStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWeChatPayStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWeChatPayStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWeChatPayStoreDesc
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
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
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
        Public ReadOnly Property WeChatPayAppClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeChatPayAppClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeChatPayAppClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeChatPayAppClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeChatPayAuthorizeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeChatPayAuthorizeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeChatPayAccessTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeChatPayAccessToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenExpireInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenExpireIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenDateGeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenDateGenerated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenDateExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenDateExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefreshTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefreshToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefreshTokenExpireInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefreshTokenExpireIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefreshTokenDateGeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefreshTokenDateGenerated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefreshTokenExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefreshTokenExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenScopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenScope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCompanyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCompanyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCompanyLogoUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCompanyLogoUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantRegistrationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantRegistrationNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantBusinessCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantBusinessCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantEstablishedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantEstablishedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantPhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantPhoneNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantAddressLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantAddressLine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantInvoiceAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantInvoiceAddressLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantInvoiceAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantInvoiceAddressLine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantInvoicePostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantInvoicePostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantInvoiceCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantInvoiceCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantInvoiceStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantInvoiceState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantInvoiceCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantInvoiceCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantIsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantIsMasterMerchantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantIsMasterMerchant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantMasterMerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantMasterMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantIsPartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantIsPartner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantPartnerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantPartnerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantGstNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantGstNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantCreatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantCreatedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MerchantUpdatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantUpdatedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreAddressLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreAddressLine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StorePostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorePostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StorePhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorePhoneNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreGeoLocationLatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreGeoLocationLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreGeoLocationLongtitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreGeoLocationLongtitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreIsDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreIsDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreCreatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreCreatedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreUpdatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreUpdatedAt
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
        Public ReadOnly Property PrivateRSAKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivateRSAKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSandBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSandBox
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcWeChatPayStoreRow
            Get
                Return CType(Me.Rows(index),AcWeChatPayStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWeChatPayStoreRowChanging As AcWeChatPayStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWeChatPayStoreRowChanged As AcWeChatPayStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWeChatPayStoreRowDeleting As AcWeChatPayStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWeChatPayStoreRowDeleted As AcWeChatPayStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcWeChatPayStoreRow(ByVal row As AcWeChatPayStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcWeChatPayStoreRow( _
                    ByVal AcWeChatPayStoreID As String,  _
                    ByVal AcWeChatPayStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal IsActive As String,  _
                    ByVal WeChatPayAppClientID As String,  _
                    ByVal WeChatPayAppClientSecret As String,  _
                    ByVal WeChatPayAuthorizeCode As String,  _
                    ByVal WeChatPayAccessToken As String,  _
                    ByVal AccessTokenExpireIn As Integer,  _
                    ByVal AccessTokenDateGenerated As Date,  _
                    ByVal AccessTokenDateExpiry As Date,  _
                    ByVal RefreshToken As String,  _
                    ByVal RefreshTokenExpireIn As Integer,  _
                    ByVal RefreshTokenDateGenerated As Date,  _
                    ByVal RefreshTokenExpiryDate As Date,  _
                    ByVal AccessTokenScope As String,  _
                    ByVal MerchantID As String,  _
                    ByVal MerchantCompanyName As String,  _
                    ByVal MerchantCompanyType As String,  _
                    ByVal MerchantCompanyLogoUrl As String,  _
                    ByVal MerchantRegistrationNumber As String,  _
                    ByVal MerchantBusinessCategory As String,  _
                    ByVal MerchantEstablishedAt As String,  _
                    ByVal MerchantCountryCode As String,  _
                    ByVal MerchantPhoneNumber As String,  _
                    ByVal MerchantAddressLine1 As String,  _
                    ByVal MerchantAddressLine2 As String,  _
                    ByVal MerchantPostCode As String,  _
                    ByVal MerchantCity As String,  _
                    ByVal MerchantCountry As String,  _
                    ByVal MerchantInvoiceAddressLine1 As String,  _
                    ByVal MerchantInvoiceAddressLine2 As String,  _
                    ByVal MerchantInvoicePostcode As String,  _
                    ByVal MerchantInvoiceCity As String,  _
                    ByVal MerchantInvoiceState As String,  _
                    ByVal MerchantInvoiceCountry As String,  _
                    ByVal MerchantIsActive As String,  _
                    ByVal MerchantStatus As String,  _
                    ByVal MerchantIsMasterMerchant As String,  _
                    ByVal MerchantMasterMerchantID As String,  _
                    ByVal MerchantIsPartner As String,  _
                    ByVal MerchantPartnerID As String,  _
                    ByVal MerchantGstNo As String,  _
                    ByVal MerchantCreatedAt As Date,  _
                    ByVal MerchantUpdatedAt As Date,  _
                    ByVal StoreID As String,  _
                    ByVal StoreName As String,  _
                    ByVal StoreAddressLine1 As String,  _
                    ByVal StoreAddressLine2 As String,  _
                    ByVal StorePostcode As String,  _
                    ByVal StoreState As String,  _
                    ByVal StoreCountry As String,  _
                    ByVal StoreCountryCode As String,  _
                    ByVal StorePhoneNumber As String,  _
                    ByVal StoreGeoLocationLatitude As String,  _
                    ByVal StoreGeoLocationLongtitude As String,  _
                    ByVal StoreStatus As String,  _
                    ByVal StoreIsDefault As String,  _
                    ByVal StoreCreatedAt As Date,  _
                    ByVal StoreUpdatedAt As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal PrivateRSAKey As String,  _
                    ByVal IsSandBox As String) As AcWeChatPayStoreRow
            Dim rowAcWeChatPayStoreRow As AcWeChatPayStoreRow = CType(Me.NewRow,AcWeChatPayStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcWeChatPayStoreID, AcWeChatPayStoreDesc, AcCompanyID, AcLocationID, IsActive, WeChatPayAppClientID, WeChatPayAppClientSecret, WeChatPayAuthorizeCode, WeChatPayAccessToken, AccessTokenExpireIn, AccessTokenDateGenerated, AccessTokenDateExpiry, RefreshToken, RefreshTokenExpireIn, RefreshTokenDateGenerated, RefreshTokenExpiryDate, AccessTokenScope, MerchantID, MerchantCompanyName, MerchantCompanyType, MerchantCompanyLogoUrl, MerchantRegistrationNumber, MerchantBusinessCategory, MerchantEstablishedAt, MerchantCountryCode, MerchantPhoneNumber, MerchantAddressLine1, MerchantAddressLine2, MerchantPostCode, MerchantCity, MerchantCountry, MerchantInvoiceAddressLine1, MerchantInvoiceAddressLine2, MerchantInvoicePostcode, MerchantInvoiceCity, MerchantInvoiceState, MerchantInvoiceCountry, MerchantIsActive, MerchantStatus, MerchantIsMasterMerchant, MerchantMasterMerchantID, MerchantIsPartner, MerchantPartnerID, MerchantGstNo, MerchantCreatedAt, MerchantUpdatedAt, StoreID, StoreName, StoreAddressLine1, StoreAddressLine2, StorePostcode, StoreState, StoreCountry, StoreCountryCode, StorePhoneNumber, StoreGeoLocationLatitude, StoreGeoLocationLongtitude, StoreStatus, StoreIsDefault, StoreCreatedAt, StoreUpdatedAt, CreateBy, CreateDate, EditBy, EditDate, Stamp, PrivateRSAKey, IsSandBox}
            rowAcWeChatPayStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWeChatPayStoreRow)
            Return rowAcWeChatPayStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcWeChatPayStoreID(ByVal AcWeChatPayStoreID As String) As AcWeChatPayStoreRow
            Return CType(Me.Rows.Find(New Object() {AcWeChatPayStoreID}),AcWeChatPayStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWeChatPayStoreDataTable = CType(MyBase.Clone,AcWeChatPayStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWeChatPayStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWeChatPayStoreID = MyBase.Columns("AcWeChatPayStoreID")
            Me.columnAcWeChatPayStoreDesc = MyBase.Columns("AcWeChatPayStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnWeChatPayAppClientID = MyBase.Columns("WeChatPayAppClientID")
            Me.columnWeChatPayAppClientSecret = MyBase.Columns("WeChatPayAppClientSecret")
            Me.columnWeChatPayAuthorizeCode = MyBase.Columns("WeChatPayAuthorizeCode")
            Me.columnWeChatPayAccessToken = MyBase.Columns("WeChatPayAccessToken")
            Me.columnAccessTokenExpireIn = MyBase.Columns("AccessTokenExpireIn")
            Me.columnAccessTokenDateGenerated = MyBase.Columns("AccessTokenDateGenerated")
            Me.columnAccessTokenDateExpiry = MyBase.Columns("AccessTokenDateExpiry")
            Me.columnRefreshToken = MyBase.Columns("RefreshToken")
            Me.columnRefreshTokenExpireIn = MyBase.Columns("RefreshTokenExpireIn")
            Me.columnRefreshTokenDateGenerated = MyBase.Columns("RefreshTokenDateGenerated")
            Me.columnRefreshTokenExpiryDate = MyBase.Columns("RefreshTokenExpiryDate")
            Me.columnAccessTokenScope = MyBase.Columns("AccessTokenScope")
            Me.columnMerchantID = MyBase.Columns("MerchantID")
            Me.columnMerchantCompanyName = MyBase.Columns("MerchantCompanyName")
            Me.columnMerchantCompanyType = MyBase.Columns("MerchantCompanyType")
            Me.columnMerchantCompanyLogoUrl = MyBase.Columns("MerchantCompanyLogoUrl")
            Me.columnMerchantRegistrationNumber = MyBase.Columns("MerchantRegistrationNumber")
            Me.columnMerchantBusinessCategory = MyBase.Columns("MerchantBusinessCategory")
            Me.columnMerchantEstablishedAt = MyBase.Columns("MerchantEstablishedAt")
            Me.columnMerchantCountryCode = MyBase.Columns("MerchantCountryCode")
            Me.columnMerchantPhoneNumber = MyBase.Columns("MerchantPhoneNumber")
            Me.columnMerchantAddressLine1 = MyBase.Columns("MerchantAddressLine1")
            Me.columnMerchantAddressLine2 = MyBase.Columns("MerchantAddressLine2")
            Me.columnMerchantPostCode = MyBase.Columns("MerchantPostCode")
            Me.columnMerchantCity = MyBase.Columns("MerchantCity")
            Me.columnMerchantCountry = MyBase.Columns("MerchantCountry")
            Me.columnMerchantInvoiceAddressLine1 = MyBase.Columns("MerchantInvoiceAddressLine1")
            Me.columnMerchantInvoiceAddressLine2 = MyBase.Columns("MerchantInvoiceAddressLine2")
            Me.columnMerchantInvoicePostcode = MyBase.Columns("MerchantInvoicePostcode")
            Me.columnMerchantInvoiceCity = MyBase.Columns("MerchantInvoiceCity")
            Me.columnMerchantInvoiceState = MyBase.Columns("MerchantInvoiceState")
            Me.columnMerchantInvoiceCountry = MyBase.Columns("MerchantInvoiceCountry")
            Me.columnMerchantIsActive = MyBase.Columns("MerchantIsActive")
            Me.columnMerchantStatus = MyBase.Columns("MerchantStatus")
            Me.columnMerchantIsMasterMerchant = MyBase.Columns("MerchantIsMasterMerchant")
            Me.columnMerchantMasterMerchantID = MyBase.Columns("MerchantMasterMerchantID")
            Me.columnMerchantIsPartner = MyBase.Columns("MerchantIsPartner")
            Me.columnMerchantPartnerID = MyBase.Columns("MerchantPartnerID")
            Me.columnMerchantGstNo = MyBase.Columns("MerchantGstNo")
            Me.columnMerchantCreatedAt = MyBase.Columns("MerchantCreatedAt")
            Me.columnMerchantUpdatedAt = MyBase.Columns("MerchantUpdatedAt")
            Me.columnStoreID = MyBase.Columns("StoreID")
            Me.columnStoreName = MyBase.Columns("StoreName")
            Me.columnStoreAddressLine1 = MyBase.Columns("StoreAddressLine1")
            Me.columnStoreAddressLine2 = MyBase.Columns("StoreAddressLine2")
            Me.columnStorePostcode = MyBase.Columns("StorePostcode")
            Me.columnStoreState = MyBase.Columns("StoreState")
            Me.columnStoreCountry = MyBase.Columns("StoreCountry")
            Me.columnStoreCountryCode = MyBase.Columns("StoreCountryCode")
            Me.columnStorePhoneNumber = MyBase.Columns("StorePhoneNumber")
            Me.columnStoreGeoLocationLatitude = MyBase.Columns("StoreGeoLocationLatitude")
            Me.columnStoreGeoLocationLongtitude = MyBase.Columns("StoreGeoLocationLongtitude")
            Me.columnStoreStatus = MyBase.Columns("StoreStatus")
            Me.columnStoreIsDefault = MyBase.Columns("StoreIsDefault")
            Me.columnStoreCreatedAt = MyBase.Columns("StoreCreatedAt")
            Me.columnStoreUpdatedAt = MyBase.Columns("StoreUpdatedAt")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnPrivateRSAKey = MyBase.Columns("PrivateRSAKey")
            Me.columnIsSandBox = MyBase.Columns("IsSandBox")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcWeChatPayStoreID = New Global.System.Data.DataColumn("AcWeChatPayStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWeChatPayStoreID)
            Me.columnAcWeChatPayStoreDesc = New Global.System.Data.DataColumn("AcWeChatPayStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWeChatPayStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnWeChatPayAppClientID = New Global.System.Data.DataColumn("WeChatPayAppClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeChatPayAppClientID)
            Me.columnWeChatPayAppClientSecret = New Global.System.Data.DataColumn("WeChatPayAppClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeChatPayAppClientSecret)
            Me.columnWeChatPayAuthorizeCode = New Global.System.Data.DataColumn("WeChatPayAuthorizeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeChatPayAuthorizeCode)
            Me.columnWeChatPayAccessToken = New Global.System.Data.DataColumn("WeChatPayAccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeChatPayAccessToken)
            Me.columnAccessTokenExpireIn = New Global.System.Data.DataColumn("AccessTokenExpireIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenExpireIn)
            Me.columnAccessTokenDateGenerated = New Global.System.Data.DataColumn("AccessTokenDateGenerated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenDateGenerated)
            Me.columnAccessTokenDateExpiry = New Global.System.Data.DataColumn("AccessTokenDateExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenDateExpiry)
            Me.columnRefreshToken = New Global.System.Data.DataColumn("RefreshToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshToken)
            Me.columnRefreshTokenExpireIn = New Global.System.Data.DataColumn("RefreshTokenExpireIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshTokenExpireIn)
            Me.columnRefreshTokenDateGenerated = New Global.System.Data.DataColumn("RefreshTokenDateGenerated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshTokenDateGenerated)
            Me.columnRefreshTokenExpiryDate = New Global.System.Data.DataColumn("RefreshTokenExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshTokenExpiryDate)
            Me.columnAccessTokenScope = New Global.System.Data.DataColumn("AccessTokenScope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenScope)
            Me.columnMerchantID = New Global.System.Data.DataColumn("MerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantID)
            Me.columnMerchantCompanyName = New Global.System.Data.DataColumn("MerchantCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCompanyName)
            Me.columnMerchantCompanyType = New Global.System.Data.DataColumn("MerchantCompanyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCompanyType)
            Me.columnMerchantCompanyLogoUrl = New Global.System.Data.DataColumn("MerchantCompanyLogoUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCompanyLogoUrl)
            Me.columnMerchantRegistrationNumber = New Global.System.Data.DataColumn("MerchantRegistrationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantRegistrationNumber)
            Me.columnMerchantBusinessCategory = New Global.System.Data.DataColumn("MerchantBusinessCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantBusinessCategory)
            Me.columnMerchantEstablishedAt = New Global.System.Data.DataColumn("MerchantEstablishedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantEstablishedAt)
            Me.columnMerchantCountryCode = New Global.System.Data.DataColumn("MerchantCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCountryCode)
            Me.columnMerchantPhoneNumber = New Global.System.Data.DataColumn("MerchantPhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantPhoneNumber)
            Me.columnMerchantAddressLine1 = New Global.System.Data.DataColumn("MerchantAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantAddressLine1)
            Me.columnMerchantAddressLine2 = New Global.System.Data.DataColumn("MerchantAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantAddressLine2)
            Me.columnMerchantPostCode = New Global.System.Data.DataColumn("MerchantPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantPostCode)
            Me.columnMerchantCity = New Global.System.Data.DataColumn("MerchantCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCity)
            Me.columnMerchantCountry = New Global.System.Data.DataColumn("MerchantCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCountry)
            Me.columnMerchantInvoiceAddressLine1 = New Global.System.Data.DataColumn("MerchantInvoiceAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantInvoiceAddressLine1)
            Me.columnMerchantInvoiceAddressLine2 = New Global.System.Data.DataColumn("MerchantInvoiceAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantInvoiceAddressLine2)
            Me.columnMerchantInvoicePostcode = New Global.System.Data.DataColumn("MerchantInvoicePostcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantInvoicePostcode)
            Me.columnMerchantInvoiceCity = New Global.System.Data.DataColumn("MerchantInvoiceCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantInvoiceCity)
            Me.columnMerchantInvoiceState = New Global.System.Data.DataColumn("MerchantInvoiceState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantInvoiceState)
            Me.columnMerchantInvoiceCountry = New Global.System.Data.DataColumn("MerchantInvoiceCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantInvoiceCountry)
            Me.columnMerchantIsActive = New Global.System.Data.DataColumn("MerchantIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantIsActive)
            Me.columnMerchantStatus = New Global.System.Data.DataColumn("MerchantStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantStatus)
            Me.columnMerchantIsMasterMerchant = New Global.System.Data.DataColumn("MerchantIsMasterMerchant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantIsMasterMerchant)
            Me.columnMerchantMasterMerchantID = New Global.System.Data.DataColumn("MerchantMasterMerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantMasterMerchantID)
            Me.columnMerchantIsPartner = New Global.System.Data.DataColumn("MerchantIsPartner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantIsPartner)
            Me.columnMerchantPartnerID = New Global.System.Data.DataColumn("MerchantPartnerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantPartnerID)
            Me.columnMerchantGstNo = New Global.System.Data.DataColumn("MerchantGstNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantGstNo)
            Me.columnMerchantCreatedAt = New Global.System.Data.DataColumn("MerchantCreatedAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantCreatedAt)
            Me.columnMerchantUpdatedAt = New Global.System.Data.DataColumn("MerchantUpdatedAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantUpdatedAt)
            Me.columnStoreID = New Global.System.Data.DataColumn("StoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreID)
            Me.columnStoreName = New Global.System.Data.DataColumn("StoreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreName)
            Me.columnStoreAddressLine1 = New Global.System.Data.DataColumn("StoreAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreAddressLine1)
            Me.columnStoreAddressLine2 = New Global.System.Data.DataColumn("StoreAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreAddressLine2)
            Me.columnStorePostcode = New Global.System.Data.DataColumn("StorePostcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorePostcode)
            Me.columnStoreState = New Global.System.Data.DataColumn("StoreState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreState)
            Me.columnStoreCountry = New Global.System.Data.DataColumn("StoreCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreCountry)
            Me.columnStoreCountryCode = New Global.System.Data.DataColumn("StoreCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreCountryCode)
            Me.columnStorePhoneNumber = New Global.System.Data.DataColumn("StorePhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorePhoneNumber)
            Me.columnStoreGeoLocationLatitude = New Global.System.Data.DataColumn("StoreGeoLocationLatitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreGeoLocationLatitude)
            Me.columnStoreGeoLocationLongtitude = New Global.System.Data.DataColumn("StoreGeoLocationLongtitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreGeoLocationLongtitude)
            Me.columnStoreStatus = New Global.System.Data.DataColumn("StoreStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreStatus)
            Me.columnStoreIsDefault = New Global.System.Data.DataColumn("StoreIsDefault", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreIsDefault)
            Me.columnStoreCreatedAt = New Global.System.Data.DataColumn("StoreCreatedAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreCreatedAt)
            Me.columnStoreUpdatedAt = New Global.System.Data.DataColumn("StoreUpdatedAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreUpdatedAt)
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
            Me.columnPrivateRSAKey = New Global.System.Data.DataColumn("PrivateRSAKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivateRSAKey)
            Me.columnIsSandBox = New Global.System.Data.DataColumn("IsSandBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSandBox)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcWeChatPayStore", New Global.System.Data.DataColumn() {Me.columnAcWeChatPayStoreID}, true))
            Me.columnAcWeChatPayStoreID.AllowDBNull = false
            Me.columnAcWeChatPayStoreID.Unique = true
            Me.columnAcWeChatPayStoreID.Caption = "Store ID"
            Me.columnAcWeChatPayStoreID.MaxLength = 20
            Me.columnAcWeChatPayStoreDesc.AllowDBNull = false
            Me.columnAcWeChatPayStoreDesc.Caption = "Description"
            Me.columnAcWeChatPayStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnWeChatPayAppClientID.AllowDBNull = false
            Me.columnWeChatPayAppClientID.Caption = "App Client ID"
            Me.columnWeChatPayAppClientID.MaxLength = 300
            Me.columnWeChatPayAppClientSecret.AllowDBNull = false
            Me.columnWeChatPayAppClientSecret.Caption = "App Client Secret"
            Me.columnWeChatPayAppClientSecret.MaxLength = 300
            Me.columnWeChatPayAuthorizeCode.Caption = "Authorize Code"
            Me.columnWeChatPayAuthorizeCode.MaxLength = 300
            Me.columnWeChatPayAccessToken.Caption = "Access Token"
            Me.columnAccessTokenExpireIn.AllowDBNull = false
            Me.columnAccessTokenExpireIn.Caption = "Access Token Expire In"
            Me.columnAccessTokenDateGenerated.AllowDBNull = false
            Me.columnAccessTokenDateGenerated.Caption = "Access Token Date Generated"
            Me.columnAccessTokenDateExpiry.AllowDBNull = false
            Me.columnAccessTokenDateExpiry.Caption = "Access Token Date Expiry"
            Me.columnRefreshToken.Caption = "Refresh Token"
            Me.columnRefreshToken.MaxLength = 300
            Me.columnRefreshTokenExpireIn.AllowDBNull = false
            Me.columnRefreshTokenExpireIn.Caption = "Refresh Token Expire In"
            Me.columnRefreshTokenDateGenerated.AllowDBNull = false
            Me.columnRefreshTokenDateGenerated.Caption = "Refresh Token Date Generated"
            Me.columnRefreshTokenExpiryDate.AllowDBNull = false
            Me.columnRefreshTokenExpiryDate.Caption = "Refresh Token Expiry Date"
            Me.columnAccessTokenScope.Caption = "Access Token Scope"
            Me.columnAccessTokenScope.MaxLength = 300
            Me.columnMerchantID.Caption = "Merchant ID"
            Me.columnMerchantID.MaxLength = 50
            Me.columnMerchantCompanyName.Caption = "Merchant Company Name"
            Me.columnMerchantCompanyName.MaxLength = 100
            Me.columnMerchantCompanyType.Caption = "Merchant Company Type"
            Me.columnMerchantCompanyType.MaxLength = 50
            Me.columnMerchantCompanyLogoUrl.Caption = "Merchant Company Logo Url"
            Me.columnMerchantCompanyLogoUrl.MaxLength = 300
            Me.columnMerchantRegistrationNumber.Caption = "Merchant Registration Number"
            Me.columnMerchantRegistrationNumber.MaxLength = 50
            Me.columnMerchantBusinessCategory.Caption = "Merchant Business Category"
            Me.columnMerchantBusinessCategory.MaxLength = 100
            Me.columnMerchantEstablishedAt.Caption = "Merchant Established At"
            Me.columnMerchantEstablishedAt.MaxLength = 100
            Me.columnMerchantCountryCode.Caption = "Merchant Country Code"
            Me.columnMerchantCountryCode.MaxLength = 10
            Me.columnMerchantPhoneNumber.Caption = "Merchant Phone Number"
            Me.columnMerchantPhoneNumber.MaxLength = 100
            Me.columnMerchantAddressLine1.Caption = "Merchant Address Line 1"
            Me.columnMerchantAddressLine1.MaxLength = 100
            Me.columnMerchantAddressLine2.Caption = "Merchant Address Line 2"
            Me.columnMerchantAddressLine2.MaxLength = 100
            Me.columnMerchantPostCode.Caption = "Merchant Post Code"
            Me.columnMerchantPostCode.MaxLength = 10
            Me.columnMerchantCity.Caption = "Merchant City"
            Me.columnMerchantCity.MaxLength = 100
            Me.columnMerchantCountry.Caption = "Merchant Country"
            Me.columnMerchantCountry.MaxLength = 100
            Me.columnMerchantInvoiceAddressLine1.Caption = "MerchantInvoice Address Line 1"
            Me.columnMerchantInvoiceAddressLine1.MaxLength = 100
            Me.columnMerchantInvoiceAddressLine2.Caption = "Merchant Invoice Address Line 2"
            Me.columnMerchantInvoiceAddressLine2.MaxLength = 100
            Me.columnMerchantInvoicePostcode.Caption = "Merchant Invoice Postcode"
            Me.columnMerchantInvoicePostcode.MaxLength = 10
            Me.columnMerchantInvoiceCity.Caption = "Merchant Invoice City"
            Me.columnMerchantInvoiceCity.MaxLength = 100
            Me.columnMerchantInvoiceState.Caption = "Merchant Invoice State"
            Me.columnMerchantInvoiceState.MaxLength = 100
            Me.columnMerchantInvoiceCountry.Caption = "Merchant Invoice Country"
            Me.columnMerchantInvoiceCountry.MaxLength = 100
            Me.columnMerchantIsActive.AllowDBNull = false
            Me.columnMerchantIsActive.Caption = "Merchant Is Active"
            Me.columnMerchantIsActive.MaxLength = 1
            Me.columnMerchantStatus.Caption = "Merchant Status"
            Me.columnMerchantStatus.MaxLength = 50
            Me.columnMerchantIsMasterMerchant.AllowDBNull = false
            Me.columnMerchantIsMasterMerchant.Caption = "Merchant Is Master Merchant"
            Me.columnMerchantIsMasterMerchant.MaxLength = 1
            Me.columnMerchantMasterMerchantID.Caption = "Merchant Master Merchant ID"
            Me.columnMerchantMasterMerchantID.MaxLength = 50
            Me.columnMerchantIsPartner.AllowDBNull = false
            Me.columnMerchantIsPartner.Caption = "Merchant Is Partner"
            Me.columnMerchantIsPartner.MaxLength = 1
            Me.columnMerchantPartnerID.Caption = "Merchant Partner ID"
            Me.columnMerchantPartnerID.MaxLength = 50
            Me.columnMerchantGstNo.Caption = "Merchant Gst No"
            Me.columnMerchantGstNo.MaxLength = 50
            Me.columnMerchantCreatedAt.Caption = "Merchant Created At"
            Me.columnMerchantUpdatedAt.Caption = "Merchant Updated At"
            Me.columnStoreID.Caption = "Merchant Store ID"
            Me.columnStoreID.MaxLength = 50
            Me.columnStoreName.Caption = "Merchant Store Name"
            Me.columnStoreName.MaxLength = 100
            Me.columnStoreAddressLine1.Caption = "Merchant Store Address Line 1"
            Me.columnStoreAddressLine1.MaxLength = 100
            Me.columnStoreAddressLine2.Caption = "Merchant Store Address Line 2"
            Me.columnStoreAddressLine2.MaxLength = 100
            Me.columnStorePostcode.Caption = "Merchant Store Postcode"
            Me.columnStorePostcode.MaxLength = 10
            Me.columnStoreState.Caption = "Merchant Store State"
            Me.columnStoreState.MaxLength = 100
            Me.columnStoreCountry.Caption = "Merchant Store Country"
            Me.columnStoreCountry.MaxLength = 100
            Me.columnStoreCountryCode.Caption = "Merchant Store Country Code"
            Me.columnStoreCountryCode.MaxLength = 10
            Me.columnStorePhoneNumber.Caption = "Merchant Store Phone Number"
            Me.columnStorePhoneNumber.MaxLength = 100
            Me.columnStoreGeoLocationLatitude.Caption = "Merchant Store Geo Location Latitude"
            Me.columnStoreGeoLocationLatitude.MaxLength = 20
            Me.columnStoreGeoLocationLongtitude.Caption = "Merchant Store Geo Location Longtitude"
            Me.columnStoreGeoLocationLongtitude.MaxLength = 20
            Me.columnStoreStatus.Caption = "Merchant Store Status"
            Me.columnStoreStatus.MaxLength = 20
            Me.columnStoreIsDefault.AllowDBNull = false
            Me.columnStoreIsDefault.Caption = "Merchant Store Is Default"
            Me.columnStoreIsDefault.MaxLength = 1
            Me.columnStoreCreatedAt.Caption = "Merchant Store Created At"
            Me.columnStoreUpdatedAt.Caption = "Merchant Store Updated At"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnPrivateRSAKey.Caption = "Private RSA Key"
            Me.columnIsSandBox.AllowDBNull = false
            Me.columnIsSandBox.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcWeChatPayStoreRow() As AcWeChatPayStoreRow
            Return CType(Me.NewRow,AcWeChatPayStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWeChatPayStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWeChatPayStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcWeChatPayStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcWeChatPayStoreRowChanged(Me, New AcWeChatPayStoreRowChangeEvent(CType(e.Row,AcWeChatPayStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcWeChatPayStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcWeChatPayStoreRowChanging(Me, New AcWeChatPayStoreRowChangeEvent(CType(e.Row,AcWeChatPayStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcWeChatPayStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcWeChatPayStoreRowDeleted(Me, New AcWeChatPayStoreRowChangeEvent(CType(e.Row,AcWeChatPayStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcWeChatPayStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcWeChatPayStoreRowDeleting(Me, New AcWeChatPayStoreRowChangeEvent(CType(e.Row,AcWeChatPayStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcWeChatPayStoreRow(ByVal row As AcWeChatPayStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22460AcWeChatPayStoreDM = New ims22460AcWeChatPayStoreDM()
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
            attribute2.FixedValue = "AcWeChatPayStoreDataTable"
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
    Public Class AcWeChatPayStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcWeChatPayStore As AcWeChatPayStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcWeChatPayStore = CType(Me.Table,AcWeChatPayStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWeChatPayStoreID() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AcWeChatPayStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AcWeChatPayStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWeChatPayStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AcWeChatPayStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AcWeChatPayStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeChatPayAppClientID() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.WeChatPayAppClientIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.WeChatPayAppClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeChatPayAppClientSecret() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.WeChatPayAppClientSecretColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.WeChatPayAppClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeChatPayAuthorizeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.WeChatPayAuthorizeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeChatPayAuthorizeCode' in table 'AcWeChatPayStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.WeChatPayAuthorizeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeChatPayAccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.WeChatPayAccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeChatPayAccessToken' in table 'AcWeChatPayStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.WeChatPayAccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenExpireIn() As Integer
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AccessTokenExpireInColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AccessTokenExpireInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenDateGenerated() As Date
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AccessTokenDateGeneratedColumn),Date)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AccessTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenDateExpiry() As Date
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.AccessTokenDateExpiryColumn),Date)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AccessTokenDateExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.RefreshTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshToken' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.RefreshTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenExpireIn() As Integer
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.RefreshTokenExpireInColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.RefreshTokenExpireInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenDateGenerated() As Date
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.RefreshTokenDateGeneratedColumn),Date)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.RefreshTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenExpiryDate() As Date
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.RefreshTokenExpiryDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.RefreshTokenExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenScope() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.AccessTokenScopeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenScope' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.AccessTokenScopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantID' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCompanyName' in table 'AcWeChatPayStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCompanyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCompanyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCompanyType' in table 'AcWeChatPayStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCompanyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCompanyLogoUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCompanyLogoUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCompanyLogoUrl' in table 'AcWeChatPayStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCompanyLogoUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantRegistrationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantRegistrationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantRegistrationNumber' in table 'AcWeChatPayStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantRegistrationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantBusinessCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantBusinessCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantBusinessCategory' in table 'AcWeChatPayStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantBusinessCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantEstablishedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantEstablishedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantEstablishedAt' in table 'AcWeChatPayStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantEstablishedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCountryCode' in table 'AcWeChatPayStore' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantPhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantPhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantPhoneNumber' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantPhoneNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantAddressLine1' in table 'AcWeChatPayStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantAddressLine2' in table 'AcWeChatPayStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantPostCode' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCity' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCountry' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantInvoiceAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantInvoiceAddressLine1' in table 'AcWeChatPayStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantInvoiceAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantInvoiceAddressLine2' in table 'AcWeChatPayStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantInvoicePostcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantInvoicePostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantInvoicePostcode' in table 'AcWeChatPayStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantInvoicePostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantInvoiceCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantInvoiceCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantInvoiceCity' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantInvoiceCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantInvoiceState() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantInvoiceStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantInvoiceState' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantInvoiceStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantInvoiceCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantInvoiceCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantInvoiceCountry' in table 'AcWeChatPayStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantInvoiceCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantIsActive() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.MerchantIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantStatus' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantIsMasterMerchant() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.MerchantIsMasterMerchantColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantIsMasterMerchantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantMasterMerchantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantMasterMerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantMasterMerchantID' in table 'AcWeChatPayStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantMasterMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantIsPartner() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.MerchantIsPartnerColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantIsPartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantPartnerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantPartnerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantPartnerID' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantPartnerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantGstNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantGstNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantGstNo' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantGstNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantCreatedAt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantCreatedAtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantCreatedAt' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantCreatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MerchantUpdatedAt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.MerchantUpdatedAtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantUpdatedAt' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.MerchantUpdatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreID' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreName' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreAddressLine1' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreAddressLine2' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StorePostcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StorePostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorePostcode' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StorePostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreState() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreState' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreCountry' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreCountryCode' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StorePhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StorePhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorePhoneNumber' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StorePhoneNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreGeoLocationLatitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreGeoLocationLatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreGeoLocationLatitude' in table 'AcWeChatPayStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreGeoLocationLatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreGeoLocationLongtitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreGeoLocationLongtitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreGeoLocationLongtitude' in table 'AcWeChatPayStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreGeoLocationLongtitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreStatus' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreIsDefault() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.StoreIsDefaultColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreIsDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreCreatedAt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreCreatedAtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreCreatedAt' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreCreatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreUpdatedAt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.StoreUpdatedAtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreUpdatedAt' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StoreUpdatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrivateRSAKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWeChatPayStore.PrivateRSAKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrivateRSAKey' in table 'AcWeChatPayStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.PrivateRSAKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSandBox() As String
            Get
                Return CType(Me(Me.tableAcWeChatPayStore.IsSandBoxColumn),String)
            End Get
            Set
                Me(Me.tableAcWeChatPayStore.IsSandBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeChatPayAuthorizeCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.WeChatPayAuthorizeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeChatPayAuthorizeCodeNull()
            Me(Me.tableAcWeChatPayStore.WeChatPayAuthorizeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeChatPayAccessTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.WeChatPayAccessTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeChatPayAccessTokenNull()
            Me(Me.tableAcWeChatPayStore.WeChatPayAccessTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefreshTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.RefreshTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefreshTokenNull()
            Me(Me.tableAcWeChatPayStore.RefreshTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenScopeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.AccessTokenScopeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenScopeNull()
            Me(Me.tableAcWeChatPayStore.AccessTokenScopeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantIDNull()
            Me(Me.tableAcWeChatPayStore.MerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCompanyNameNull()
            Me(Me.tableAcWeChatPayStore.MerchantCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCompanyTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCompanyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCompanyTypeNull()
            Me(Me.tableAcWeChatPayStore.MerchantCompanyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCompanyLogoUrlNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCompanyLogoUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCompanyLogoUrlNull()
            Me(Me.tableAcWeChatPayStore.MerchantCompanyLogoUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantRegistrationNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantRegistrationNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantRegistrationNumberNull()
            Me(Me.tableAcWeChatPayStore.MerchantRegistrationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantBusinessCategoryNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantBusinessCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantBusinessCategoryNull()
            Me(Me.tableAcWeChatPayStore.MerchantBusinessCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantEstablishedAtNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantEstablishedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantEstablishedAtNull()
            Me(Me.tableAcWeChatPayStore.MerchantEstablishedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCountryCodeNull()
            Me(Me.tableAcWeChatPayStore.MerchantCountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantPhoneNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantPhoneNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantPhoneNumberNull()
            Me(Me.tableAcWeChatPayStore.MerchantPhoneNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantAddressLine1Null()
            Me(Me.tableAcWeChatPayStore.MerchantAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantAddressLine2Null()
            Me(Me.tableAcWeChatPayStore.MerchantAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantPostCodeNull()
            Me(Me.tableAcWeChatPayStore.MerchantPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCityNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCityNull()
            Me(Me.tableAcWeChatPayStore.MerchantCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCountryNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCountryNull()
            Me(Me.tableAcWeChatPayStore.MerchantCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantInvoiceAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantInvoiceAddressLine1Null()
            Me(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantInvoiceAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantInvoiceAddressLine2Null()
            Me(Me.tableAcWeChatPayStore.MerchantInvoiceAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantInvoicePostcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantInvoicePostcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantInvoicePostcodeNull()
            Me(Me.tableAcWeChatPayStore.MerchantInvoicePostcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantInvoiceCityNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantInvoiceCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantInvoiceCityNull()
            Me(Me.tableAcWeChatPayStore.MerchantInvoiceCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantInvoiceStateNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantInvoiceStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantInvoiceStateNull()
            Me(Me.tableAcWeChatPayStore.MerchantInvoiceStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantInvoiceCountryNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantInvoiceCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantInvoiceCountryNull()
            Me(Me.tableAcWeChatPayStore.MerchantInvoiceCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantStatusNull()
            Me(Me.tableAcWeChatPayStore.MerchantStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantMasterMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantMasterMerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantMasterMerchantIDNull()
            Me(Me.tableAcWeChatPayStore.MerchantMasterMerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantPartnerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantPartnerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantPartnerIDNull()
            Me(Me.tableAcWeChatPayStore.MerchantPartnerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantGstNoNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantGstNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantGstNoNull()
            Me(Me.tableAcWeChatPayStore.MerchantGstNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantCreatedAtNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantCreatedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantCreatedAtNull()
            Me(Me.tableAcWeChatPayStore.MerchantCreatedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMerchantUpdatedAtNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.MerchantUpdatedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMerchantUpdatedAtNull()
            Me(Me.tableAcWeChatPayStore.MerchantUpdatedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreIDNull()
            Me(Me.tableAcWeChatPayStore.StoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreNameNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreNameNull()
            Me(Me.tableAcWeChatPayStore.StoreNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreAddressLine1Null()
            Me(Me.tableAcWeChatPayStore.StoreAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreAddressLine2Null()
            Me(Me.tableAcWeChatPayStore.StoreAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStorePostcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StorePostcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStorePostcodeNull()
            Me(Me.tableAcWeChatPayStore.StorePostcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreStateNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreStateNull()
            Me(Me.tableAcWeChatPayStore.StoreStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreCountryNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreCountryNull()
            Me(Me.tableAcWeChatPayStore.StoreCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreCountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreCountryCodeNull()
            Me(Me.tableAcWeChatPayStore.StoreCountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStorePhoneNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StorePhoneNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStorePhoneNumberNull()
            Me(Me.tableAcWeChatPayStore.StorePhoneNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreGeoLocationLatitudeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreGeoLocationLatitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreGeoLocationLatitudeNull()
            Me(Me.tableAcWeChatPayStore.StoreGeoLocationLatitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreGeoLocationLongtitudeNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreGeoLocationLongtitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreGeoLocationLongtitudeNull()
            Me(Me.tableAcWeChatPayStore.StoreGeoLocationLongtitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreStatusNull()
            Me(Me.tableAcWeChatPayStore.StoreStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreCreatedAtNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreCreatedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreCreatedAtNull()
            Me(Me.tableAcWeChatPayStore.StoreCreatedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreUpdatedAtNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.StoreUpdatedAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreUpdatedAtNull()
            Me(Me.tableAcWeChatPayStore.StoreUpdatedAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcWeChatPayStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcWeChatPayStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcWeChatPayStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcWeChatPayStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrivateRSAKeyNull() As Boolean
            Return Me.IsNull(Me.tableAcWeChatPayStore.PrivateRSAKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrivateRSAKeyNull()
            Me(Me.tableAcWeChatPayStore.PrivateRSAKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcWeChatPayStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcWeChatPayStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcWeChatPayStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcWeChatPayStoreRow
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

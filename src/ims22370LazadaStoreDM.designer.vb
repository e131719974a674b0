'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22370LazadaStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims22370LazadaStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcLazadaStore As AcLazadaStoreDataTable
    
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
            If (Not (ds.Tables("AcLazadaStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcLazadaStoreDataTable(ds.Tables("AcLazadaStore")))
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
    Public ReadOnly Property AcLazadaStore() As AcLazadaStoreDataTable
        Get
            Return Me.tableAcLazadaStore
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
        Dim cln As ims22370LazadaStoreDM = CType(MyBase.Clone,ims22370LazadaStoreDM)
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
            If (Not (ds.Tables("AcLazadaStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcLazadaStoreDataTable(ds.Tables("AcLazadaStore")))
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
        Me.tableAcLazadaStore = CType(MyBase.Tables("AcLazadaStore"),AcLazadaStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcLazadaStore) Is Nothing) Then
                Me.tableAcLazadaStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22370LazadaStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcLazadaStore = New AcLazadaStoreDataTable()
        MyBase.Tables.Add(Me.tableAcLazadaStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcLazadaStore() As Boolean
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
        Dim ds As ims22370LazadaStoreDM = New ims22370LazadaStoreDM()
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
    Public Delegate Sub AcLazadaStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcLazadaStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcLazadaStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcLazadaStoreRow)
        
        Private columnAcLazadaStoreID As Global.System.Data.DataColumn
        
        Private columnAcLazadaStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnLazadaAPIURL As Global.System.Data.DataColumn
        
        Private columnLazadaAPIVersion As Global.System.Data.DataColumn
        
        Private columnLazadaAPIUserID As Global.System.Data.DataColumn
        
        Private columnLazadaAPIKey As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnLazadaRegion As Global.System.Data.DataColumn
        
        Private columnLazadaAppKey As Global.System.Data.DataColumn
        
        Private columnLazadaAppSecret As Global.System.Data.DataColumn
        
        Private columnLazadaAuthorizeCode As Global.System.Data.DataColumn
        
        Private columnLazadaAccessToken As Global.System.Data.DataColumn
        
        Private columnAccessTokenExpireIn As Global.System.Data.DataColumn
        
        Private columnAccessTokenDateGenerated As Global.System.Data.DataColumn
        
        Private columnAccessTokenDateExpiry As Global.System.Data.DataColumn
        
        Private columnRefreshToken As Global.System.Data.DataColumn
        
        Private columnRefreshTokenExpireIn As Global.System.Data.DataColumn
        
        Private columnRefreshTokenDateGenerated As Global.System.Data.DataColumn
        
        Private columnRefreshTokenExpiryDate As Global.System.Data.DataColumn
        
        Private columnAccessTokenCountry As Global.System.Data.DataColumn
        
        Private columnAccessTokenAccount As Global.System.Data.DataColumn
        
        Private columnAccessTokenSellerID As Global.System.Data.DataColumn
        
        Private columnAccessTokenUserID As Global.System.Data.DataColumn
        
        Private columnAccessTokenShortCode As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadProducts As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadOrders As Global.System.Data.DataColumn
        
        Private columnLZD_DownloadFromDate As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnIsMatchWithStockID As Global.System.Data.DataColumn
        
        Private columnIsMatchWithBarcode As Global.System.Data.DataColumn
        
        Private columnIsIncludeShippingFee As Global.System.Data.DataColumn
        
        Private columnIsLockGenerateCusInvoice As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoiceforOpen As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoiceforCompleted As Global.System.Data.DataColumn
        
        Private columnLZD_CusInvoicePrefixSetting As Global.System.Data.DataColumn
        
        Private columnLZD_CusInvoiceDocumentPrefix As Global.System.Data.DataColumn
        
        Private columnLZD_GenerateCusInvoiceFromDate As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcStockIDShipping As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDShipping As Global.System.Data.DataColumn
        
        Private columnIsAutoSyncQuantity As Global.System.Data.DataColumn
        
        Private columnAutoSyncQuantitySelection As Global.System.Data.DataColumn
        
        Private columnLastSyncDate As Global.System.Data.DataColumn
        
        Private columnLZD_OrderDownloadFromDays As Global.System.Data.DataColumn
        
        Private columnLZD_InvoiceGeneratedFromDays As Global.System.Data.DataColumn
        
        Private columnAcStockIDVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDVoucher As Global.System.Data.DataColumn
        
        Private columnLZD_EffectiveDate As Global.System.Data.DataColumn
        
        Private columnIsUpdateToMultiWarehouse As Global.System.Data.DataColumn
        
        Private columnIsIncludeSellerVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockIDSellerVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDSellerVoucher As Global.System.Data.DataColumn
        
        Private columnIsIncludePlatformVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockIDPlatformVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDPlatformVoucher As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcLazadaStore"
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
        Public ReadOnly Property AcLazadaStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLazadaStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLazadaStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLazadaStoreDesc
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
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAPIURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAPIURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAPIVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAPIVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAPIUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAPIUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAPIKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAPIKey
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
        Public ReadOnly Property LazadaRegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAppKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAppKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAppSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAppSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAuthorizeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAuthorizeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LazadaAccessTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLazadaAccessToken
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
        Public ReadOnly Property AccessTokenCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenSellerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenSellerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenShortCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenShortCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoDownloadProductsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoDownloadProducts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoDownloadOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoDownloadOrders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_DownloadFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_DownloadFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsMatchWithStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMatchWithStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsMatchWithBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMatchWithBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsIncludeShippingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIncludeShippingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsLockGenerateCusInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLockGenerateCusInvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGenerateCusInvoiceforOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenerateCusInvoiceforOpen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGenerateCusInvoiceforCompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenerateCusInvoiceforCompleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_CusInvoicePrefixSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_CusInvoicePrefixSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_CusInvoiceDocumentPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_CusInvoiceDocumentPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_GenerateCusInvoiceFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_GenerateCusInvoiceFromDate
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
        Public ReadOnly Property AcStockIDShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockIDShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoSyncQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoSyncQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoSyncQuantitySelectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoSyncQuantitySelection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastSyncDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastSyncDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_OrderDownloadFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_OrderDownloadFromDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_InvoiceGeneratedFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_InvoiceGeneratedFromDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockIDVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LZD_EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLZD_EffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsUpdateToMultiWarehouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUpdateToMultiWarehouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsIncludeSellerVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIncludeSellerVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDSellerVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockIDSellerVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDSellerVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDSellerVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsIncludePlatformVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIncludePlatformVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDPlatformVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockIDPlatformVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDPlatformVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDPlatformVoucher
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As AcLazadaStoreRow
            Get
                Return CType(Me.Rows(index),AcLazadaStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLazadaStoreRowChanging As AcLazadaStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLazadaStoreRowChanged As AcLazadaStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLazadaStoreRowDeleting As AcLazadaStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLazadaStoreRowDeleted As AcLazadaStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcLazadaStoreRow(ByVal row As AcLazadaStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcLazadaStoreRow( _
                    ByVal AcLazadaStoreID As String,  _
                    ByVal AcLazadaStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal LazadaAPIURL As String,  _
                    ByVal LazadaAPIVersion As String,  _
                    ByVal LazadaAPIUserID As String,  _
                    ByVal LazadaAPIKey As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal LazadaRegion As String,  _
                    ByVal LazadaAppKey As String,  _
                    ByVal LazadaAppSecret As String,  _
                    ByVal LazadaAuthorizeCode As String,  _
                    ByVal LazadaAccessToken As String,  _
                    ByVal AccessTokenExpireIn As Integer,  _
                    ByVal AccessTokenDateGenerated As Date,  _
                    ByVal AccessTokenDateExpiry As Date,  _
                    ByVal RefreshToken As String,  _
                    ByVal RefreshTokenExpireIn As Integer,  _
                    ByVal RefreshTokenDateGenerated As Date,  _
                    ByVal RefreshTokenExpiryDate As Date,  _
                    ByVal AccessTokenCountry As String,  _
                    ByVal AccessTokenAccount As String,  _
                    ByVal AccessTokenSellerID As String,  _
                    ByVal AccessTokenUserID As String,  _
                    ByVal AccessTokenShortCode As String,  _
                    ByVal IsAutoDownloadProducts As String,  _
                    ByVal IsAutoDownloadOrders As String,  _
                    ByVal LZD_DownloadFromDate As Date,  _
                    ByVal AcCustomerID As String,  _
                    ByVal IsMatchWithStockID As String,  _
                    ByVal IsMatchWithBarcode As String,  _
                    ByVal IsIncludeShippingFee As String,  _
                    ByVal IsLockGenerateCusInvoice As String,  _
                    ByVal IsGenerateCusInvoiceforOpen As String,  _
                    ByVal IsGenerateCusInvoiceforCompleted As String,  _
                    ByVal LZD_CusInvoicePrefixSetting As String,  _
                    ByVal LZD_CusInvoiceDocumentPrefix As String,  _
                    ByVal LZD_GenerateCusInvoiceFromDate As Date,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsAutoSyncQuantity As String,  _
                    ByVal AutoSyncQuantitySelection As String,  _
                    ByVal LastSyncDate As Date,  _
                    ByVal LZD_OrderDownloadFromDays As Integer,  _
                    ByVal LZD_InvoiceGeneratedFromDays As Integer,  _
                    ByVal AcStockIDVoucher As String,  _
                    ByVal AcStockUOMIDVoucher As String,  _
                    ByVal LZD_EffectiveDate As Date,  _
                    ByVal IsUpdateToMultiWarehouse As String,  _
                    ByVal IsIncludeSellerVoucher As String,  _
                    ByVal AcStockIDSellerVoucher As String,  _
                    ByVal AcStockUOMIDSellerVoucher As String,  _
                    ByVal IsIncludePlatformVoucher As String,  _
                    ByVal AcStockIDPlatformVoucher As String,  _
                    ByVal AcStockUOMIDPlatformVoucher As String) As AcLazadaStoreRow
            Dim rowAcLazadaStoreRow As AcLazadaStoreRow = CType(Me.NewRow,AcLazadaStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcLazadaStoreID, AcLazadaStoreDesc, AcCompanyID, IsActive, LazadaAPIURL, LazadaAPIVersion, LazadaAPIUserID, LazadaAPIKey, CreateBy, CreateDate, EditBy, EditDate, Stamp, LazadaRegion, LazadaAppKey, LazadaAppSecret, LazadaAuthorizeCode, LazadaAccessToken, AccessTokenExpireIn, AccessTokenDateGenerated, AccessTokenDateExpiry, RefreshToken, RefreshTokenExpireIn, RefreshTokenDateGenerated, RefreshTokenExpiryDate, AccessTokenCountry, AccessTokenAccount, AccessTokenSellerID, AccessTokenUserID, AccessTokenShortCode, IsAutoDownloadProducts, IsAutoDownloadOrders, LZD_DownloadFromDate, AcCustomerID, IsMatchWithStockID, IsMatchWithBarcode, IsIncludeShippingFee, IsLockGenerateCusInvoice, IsGenerateCusInvoiceforOpen, IsGenerateCusInvoiceforCompleted, LZD_CusInvoicePrefixSetting, LZD_CusInvoiceDocumentPrefix, LZD_GenerateCusInvoiceFromDate, AcLocationID, AcStockIDShipping, AcStockUOMIDShipping, IsAutoSyncQuantity, AutoSyncQuantitySelection, LastSyncDate, LZD_OrderDownloadFromDays, LZD_InvoiceGeneratedFromDays, AcStockIDVoucher, AcStockUOMIDVoucher, LZD_EffectiveDate, IsUpdateToMultiWarehouse, IsIncludeSellerVoucher, AcStockIDSellerVoucher, AcStockUOMIDSellerVoucher, IsIncludePlatformVoucher, AcStockIDPlatformVoucher, AcStockUOMIDPlatformVoucher}
            rowAcLazadaStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcLazadaStoreRow)
            Return rowAcLazadaStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcLazadaStoreID(ByVal AcLazadaStoreID As String) As AcLazadaStoreRow
            Return CType(Me.Rows.Find(New Object() {AcLazadaStoreID}),AcLazadaStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcLazadaStoreDataTable = CType(MyBase.Clone,AcLazadaStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcLazadaStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcLazadaStoreID = MyBase.Columns("AcLazadaStoreID")
            Me.columnAcLazadaStoreDesc = MyBase.Columns("AcLazadaStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnLazadaAPIURL = MyBase.Columns("LazadaAPIURL")
            Me.columnLazadaAPIVersion = MyBase.Columns("LazadaAPIVersion")
            Me.columnLazadaAPIUserID = MyBase.Columns("LazadaAPIUserID")
            Me.columnLazadaAPIKey = MyBase.Columns("LazadaAPIKey")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnLazadaRegion = MyBase.Columns("LazadaRegion")
            Me.columnLazadaAppKey = MyBase.Columns("LazadaAppKey")
            Me.columnLazadaAppSecret = MyBase.Columns("LazadaAppSecret")
            Me.columnLazadaAuthorizeCode = MyBase.Columns("LazadaAuthorizeCode")
            Me.columnLazadaAccessToken = MyBase.Columns("LazadaAccessToken")
            Me.columnAccessTokenExpireIn = MyBase.Columns("AccessTokenExpireIn")
            Me.columnAccessTokenDateGenerated = MyBase.Columns("AccessTokenDateGenerated")
            Me.columnAccessTokenDateExpiry = MyBase.Columns("AccessTokenDateExpiry")
            Me.columnRefreshToken = MyBase.Columns("RefreshToken")
            Me.columnRefreshTokenExpireIn = MyBase.Columns("RefreshTokenExpireIn")
            Me.columnRefreshTokenDateGenerated = MyBase.Columns("RefreshTokenDateGenerated")
            Me.columnRefreshTokenExpiryDate = MyBase.Columns("RefreshTokenExpiryDate")
            Me.columnAccessTokenCountry = MyBase.Columns("AccessTokenCountry")
            Me.columnAccessTokenAccount = MyBase.Columns("AccessTokenAccount")
            Me.columnAccessTokenSellerID = MyBase.Columns("AccessTokenSellerID")
            Me.columnAccessTokenUserID = MyBase.Columns("AccessTokenUserID")
            Me.columnAccessTokenShortCode = MyBase.Columns("AccessTokenShortCode")
            Me.columnIsAutoDownloadProducts = MyBase.Columns("IsAutoDownloadProducts")
            Me.columnIsAutoDownloadOrders = MyBase.Columns("IsAutoDownloadOrders")
            Me.columnLZD_DownloadFromDate = MyBase.Columns("LZD_DownloadFromDate")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnIsMatchWithStockID = MyBase.Columns("IsMatchWithStockID")
            Me.columnIsMatchWithBarcode = MyBase.Columns("IsMatchWithBarcode")
            Me.columnIsIncludeShippingFee = MyBase.Columns("IsIncludeShippingFee")
            Me.columnIsLockGenerateCusInvoice = MyBase.Columns("IsLockGenerateCusInvoice")
            Me.columnIsGenerateCusInvoiceforOpen = MyBase.Columns("IsGenerateCusInvoiceforOpen")
            Me.columnIsGenerateCusInvoiceforCompleted = MyBase.Columns("IsGenerateCusInvoiceforCompleted")
            Me.columnLZD_CusInvoicePrefixSetting = MyBase.Columns("LZD_CusInvoicePrefixSetting")
            Me.columnLZD_CusInvoiceDocumentPrefix = MyBase.Columns("LZD_CusInvoiceDocumentPrefix")
            Me.columnLZD_GenerateCusInvoiceFromDate = MyBase.Columns("LZD_GenerateCusInvoiceFromDate")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnIsAutoSyncQuantity = MyBase.Columns("IsAutoSyncQuantity")
            Me.columnAutoSyncQuantitySelection = MyBase.Columns("AutoSyncQuantitySelection")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
            Me.columnLZD_OrderDownloadFromDays = MyBase.Columns("LZD_OrderDownloadFromDays")
            Me.columnLZD_InvoiceGeneratedFromDays = MyBase.Columns("LZD_InvoiceGeneratedFromDays")
            Me.columnAcStockIDVoucher = MyBase.Columns("AcStockIDVoucher")
            Me.columnAcStockUOMIDVoucher = MyBase.Columns("AcStockUOMIDVoucher")
            Me.columnLZD_EffectiveDate = MyBase.Columns("LZD_EffectiveDate")
            Me.columnIsUpdateToMultiWarehouse = MyBase.Columns("IsUpdateToMultiWarehouse")
            Me.columnIsIncludeSellerVoucher = MyBase.Columns("IsIncludeSellerVoucher")
            Me.columnAcStockIDSellerVoucher = MyBase.Columns("AcStockIDSellerVoucher")
            Me.columnAcStockUOMIDSellerVoucher = MyBase.Columns("AcStockUOMIDSellerVoucher")
            Me.columnIsIncludePlatformVoucher = MyBase.Columns("IsIncludePlatformVoucher")
            Me.columnAcStockIDPlatformVoucher = MyBase.Columns("AcStockIDPlatformVoucher")
            Me.columnAcStockUOMIDPlatformVoucher = MyBase.Columns("AcStockUOMIDPlatformVoucher")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcLazadaStoreID = New Global.System.Data.DataColumn("AcLazadaStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLazadaStoreID)
            Me.columnAcLazadaStoreDesc = New Global.System.Data.DataColumn("AcLazadaStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLazadaStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnLazadaAPIURL = New Global.System.Data.DataColumn("LazadaAPIURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAPIURL)
            Me.columnLazadaAPIVersion = New Global.System.Data.DataColumn("LazadaAPIVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAPIVersion)
            Me.columnLazadaAPIUserID = New Global.System.Data.DataColumn("LazadaAPIUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAPIUserID)
            Me.columnLazadaAPIKey = New Global.System.Data.DataColumn("LazadaAPIKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAPIKey)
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
            Me.columnLazadaRegion = New Global.System.Data.DataColumn("LazadaRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaRegion)
            Me.columnLazadaAppKey = New Global.System.Data.DataColumn("LazadaAppKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAppKey)
            Me.columnLazadaAppSecret = New Global.System.Data.DataColumn("LazadaAppSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAppSecret)
            Me.columnLazadaAuthorizeCode = New Global.System.Data.DataColumn("LazadaAuthorizeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAuthorizeCode)
            Me.columnLazadaAccessToken = New Global.System.Data.DataColumn("LazadaAccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLazadaAccessToken)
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
            Me.columnAccessTokenCountry = New Global.System.Data.DataColumn("AccessTokenCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenCountry)
            Me.columnAccessTokenAccount = New Global.System.Data.DataColumn("AccessTokenAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenAccount)
            Me.columnAccessTokenSellerID = New Global.System.Data.DataColumn("AccessTokenSellerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenSellerID)
            Me.columnAccessTokenUserID = New Global.System.Data.DataColumn("AccessTokenUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenUserID)
            Me.columnAccessTokenShortCode = New Global.System.Data.DataColumn("AccessTokenShortCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenShortCode)
            Me.columnIsAutoDownloadProducts = New Global.System.Data.DataColumn("IsAutoDownloadProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadProducts)
            Me.columnIsAutoDownloadOrders = New Global.System.Data.DataColumn("IsAutoDownloadOrders", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadOrders)
            Me.columnLZD_DownloadFromDate = New Global.System.Data.DataColumn("LZD_DownloadFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_DownloadFromDate)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnIsMatchWithStockID = New Global.System.Data.DataColumn("IsMatchWithStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithStockID)
            Me.columnIsMatchWithBarcode = New Global.System.Data.DataColumn("IsMatchWithBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithBarcode)
            Me.columnIsIncludeShippingFee = New Global.System.Data.DataColumn("IsIncludeShippingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeShippingFee)
            Me.columnIsLockGenerateCusInvoice = New Global.System.Data.DataColumn("IsLockGenerateCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLockGenerateCusInvoice)
            Me.columnIsGenerateCusInvoiceforOpen = New Global.System.Data.DataColumn("IsGenerateCusInvoiceforOpen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoiceforOpen)
            Me.columnIsGenerateCusInvoiceforCompleted = New Global.System.Data.DataColumn("IsGenerateCusInvoiceforCompleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoiceforCompleted)
            Me.columnLZD_CusInvoicePrefixSetting = New Global.System.Data.DataColumn("LZD_CusInvoicePrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_CusInvoicePrefixSetting)
            Me.columnLZD_CusInvoiceDocumentPrefix = New Global.System.Data.DataColumn("LZD_CusInvoiceDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_CusInvoiceDocumentPrefix)
            Me.columnLZD_GenerateCusInvoiceFromDate = New Global.System.Data.DataColumn("LZD_GenerateCusInvoiceFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_GenerateCusInvoiceFromDate)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnIsAutoSyncQuantity = New Global.System.Data.DataColumn("IsAutoSyncQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoSyncQuantity)
            Me.columnAutoSyncQuantitySelection = New Global.System.Data.DataColumn("AutoSyncQuantitySelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSyncQuantitySelection)
            Me.columnLastSyncDate = New Global.System.Data.DataColumn("LastSyncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDate)
            Me.columnLZD_OrderDownloadFromDays = New Global.System.Data.DataColumn("LZD_OrderDownloadFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_OrderDownloadFromDays)
            Me.columnLZD_InvoiceGeneratedFromDays = New Global.System.Data.DataColumn("LZD_InvoiceGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_InvoiceGeneratedFromDays)
            Me.columnAcStockIDVoucher = New Global.System.Data.DataColumn("AcStockIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDVoucher)
            Me.columnAcStockUOMIDVoucher = New Global.System.Data.DataColumn("AcStockUOMIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDVoucher)
            Me.columnLZD_EffectiveDate = New Global.System.Data.DataColumn("LZD_EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLZD_EffectiveDate)
            Me.columnIsUpdateToMultiWarehouse = New Global.System.Data.DataColumn("IsUpdateToMultiWarehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToMultiWarehouse)
            Me.columnIsIncludeSellerVoucher = New Global.System.Data.DataColumn("IsIncludeSellerVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeSellerVoucher)
            Me.columnAcStockIDSellerVoucher = New Global.System.Data.DataColumn("AcStockIDSellerVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDSellerVoucher)
            Me.columnAcStockUOMIDSellerVoucher = New Global.System.Data.DataColumn("AcStockUOMIDSellerVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDSellerVoucher)
            Me.columnIsIncludePlatformVoucher = New Global.System.Data.DataColumn("IsIncludePlatformVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludePlatformVoucher)
            Me.columnAcStockIDPlatformVoucher = New Global.System.Data.DataColumn("AcStockIDPlatformVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDPlatformVoucher)
            Me.columnAcStockUOMIDPlatformVoucher = New Global.System.Data.DataColumn("AcStockUOMIDPlatformVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDPlatformVoucher)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcLazadaStore", New Global.System.Data.DataColumn() {Me.columnAcLazadaStoreID}, true))
            Me.columnAcLazadaStoreID.AllowDBNull = false
            Me.columnAcLazadaStoreID.Unique = true
            Me.columnAcLazadaStoreID.Caption = "Store ID"
            Me.columnAcLazadaStoreID.MaxLength = 20
            Me.columnAcLazadaStoreDesc.AllowDBNull = false
            Me.columnAcLazadaStoreDesc.Caption = "Description"
            Me.columnAcLazadaStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnLazadaAPIURL.Caption = "API URL"
            Me.columnLazadaAPIURL.MaxLength = 300
            Me.columnLazadaAPIVersion.Caption = "API Version"
            Me.columnLazadaAPIUserID.Caption = "API User ID"
            Me.columnLazadaAPIUserID.MaxLength = 100
            Me.columnLazadaAPIKey.Caption = "API Key"
            Me.columnLazadaAPIKey.MaxLength = 300
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnLazadaRegion.AllowDBNull = false
            Me.columnLazadaRegion.Caption = "Lazada Region"
            Me.columnLazadaRegion.DefaultValue = CType("my",String)
            Me.columnLazadaRegion.MaxLength = 10
            Me.columnLazadaAppKey.AllowDBNull = false
            Me.columnLazadaAppKey.Caption = "App Key"
            Me.columnLazadaAppKey.MaxLength = 300
            Me.columnLazadaAppSecret.AllowDBNull = false
            Me.columnLazadaAppSecret.Caption = "App Secret"
            Me.columnLazadaAppSecret.MaxLength = 300
            Me.columnLazadaAuthorizeCode.Caption = "Authorize Code"
            Me.columnLazadaAuthorizeCode.MaxLength = 300
            Me.columnLazadaAccessToken.Caption = "Access Token"
            Me.columnLazadaAccessToken.MaxLength = 300
            Me.columnAccessTokenExpireIn.Caption = "Access Token Expire In (Seconds)"
            Me.columnAccessTokenExpireIn.DefaultValue = CType(0,Integer)
            Me.columnAccessTokenDateGenerated.Caption = "Access Token Create Date"
            Me.columnAccessTokenDateExpiry.Caption = "Access Token Expiry Date"
            Me.columnRefreshToken.Caption = "Refresh Token"
            Me.columnRefreshToken.MaxLength = 300
            Me.columnRefreshTokenExpireIn.Caption = "Refresh Token Expire In (Seconds)"
            Me.columnRefreshTokenExpireIn.DefaultValue = CType(0,Integer)
            Me.columnRefreshTokenDateGenerated.Caption = "Refresh Token Create Date"
            Me.columnRefreshTokenExpiryDate.Caption = "Refresh Token Expiry Date"
            Me.columnAccessTokenCountry.Caption = "Access Token - Country"
            Me.columnAccessTokenCountry.MaxLength = 10
            Me.columnAccessTokenAccount.Caption = "Access Token - Account"
            Me.columnAccessTokenAccount.MaxLength = 100
            Me.columnAccessTokenSellerID.Caption = "Access Token - Seller ID"
            Me.columnAccessTokenSellerID.MaxLength = 100
            Me.columnAccessTokenUserID.Caption = "Access Token - User ID"
            Me.columnAccessTokenUserID.MaxLength = 100
            Me.columnAccessTokenShortCode.Caption = "Access Token - Short Code"
            Me.columnAccessTokenShortCode.MaxLength = 100
            Me.columnIsAutoDownloadProducts.Caption = "Auto Download Products"
            Me.columnIsAutoDownloadProducts.MaxLength = 1
            Me.columnIsAutoDownloadOrders.Caption = "Auto Download Orders"
            Me.columnIsAutoDownloadOrders.MaxLength = 1
            Me.columnLZD_DownloadFromDate.Caption = "Download Orders From Date"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnIsMatchWithStockID.MaxLength = 1
            Me.columnIsMatchWithBarcode.MaxLength = 1
            Me.columnIsIncludeShippingFee.MaxLength = 1
            Me.columnIsLockGenerateCusInvoice.MaxLength = 1
            Me.columnIsGenerateCusInvoiceforOpen.MaxLength = 1
            Me.columnIsGenerateCusInvoiceforCompleted.MaxLength = 1
            Me.columnLZD_CusInvoicePrefixSetting.MaxLength = 20
            Me.columnLZD_CusInvoiceDocumentPrefix.MaxLength = 10
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcStockIDShipping.MaxLength = 40
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnIsAutoSyncQuantity.MaxLength = 1
            Me.columnAutoSyncQuantitySelection.MaxLength = 20
            Me.columnLastSyncDate.AllowDBNull = false
            Me.columnLZD_OrderDownloadFromDays.AllowDBNull = false
            Me.columnLZD_InvoiceGeneratedFromDays.AllowDBNull = false
            Me.columnAcStockIDVoucher.MaxLength = 40
            Me.columnAcStockUOMIDVoucher.MaxLength = 20
            Me.columnLZD_EffectiveDate.Caption = "EffectiveDate"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcLazadaStoreRow() As AcLazadaStoreRow
            Return CType(Me.NewRow,AcLazadaStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcLazadaStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcLazadaStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcLazadaStoreRowChanged(Me, New AcLazadaStoreRowChangeEvent(CType(e.Row,AcLazadaStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcLazadaStoreRowChanging(Me, New AcLazadaStoreRowChangeEvent(CType(e.Row,AcLazadaStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcLazadaStoreRowDeleted(Me, New AcLazadaStoreRowChangeEvent(CType(e.Row,AcLazadaStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcLazadaStoreRowDeleting(Me, New AcLazadaStoreRowChangeEvent(CType(e.Row,AcLazadaStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcLazadaStoreRow(ByVal row As AcLazadaStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22370LazadaStoreDM = New ims22370LazadaStoreDM()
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
            attribute2.FixedValue = "AcLazadaStoreDataTable"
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
    Public Class AcLazadaStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcLazadaStore As AcLazadaStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcLazadaStore = CType(Me.Table,AcLazadaStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLazadaStoreID() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.AcLazadaStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcLazadaStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLazadaStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.AcLazadaStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcLazadaStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAPIURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LazadaAPIURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LazadaAPIURL' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAPIURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAPIVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LazadaAPIVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LazadaAPIVersion' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAPIVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAPIUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LazadaAPIUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LazadaAPIUserID' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAPIUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAPIKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LazadaAPIKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LazadaAPIKey' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAPIKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcLazadaStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcLazadaStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaRegion() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.LazadaRegionColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAppKey() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.LazadaAppKeyColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAppKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAppSecret() As String
            Get
                Return CType(Me(Me.tableAcLazadaStore.LazadaAppSecretColumn),String)
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAppSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAuthorizeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LazadaAuthorizeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LazadaAuthorizeCode' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAuthorizeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LazadaAccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LazadaAccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LazadaAccessToken' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LazadaAccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenExpireIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenExpireInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenExpireIn' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenExpireInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenDateGenerated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenDateGeneratedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenDateGenerated' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenDateExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenDateExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenDateExpiry' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenDateExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.RefreshTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshToken' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.RefreshTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenExpireIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.RefreshTokenExpireInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshTokenExpireIn' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.RefreshTokenExpireInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenDateGenerated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.RefreshTokenDateGeneratedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshTokenDateGenerated' in table 'AcLazadaStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.RefreshTokenDateGeneratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefreshTokenExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.RefreshTokenExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefreshTokenExpiryDate' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.RefreshTokenExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenCountry' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenAccount' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenSellerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenSellerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenSellerID' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenSellerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenUserID' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenShortCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AccessTokenShortCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenShortCode' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AccessTokenShortCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadProducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsAutoDownloadProductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadProducts' in table 'AcLazadaStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsAutoDownloadProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadOrders() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsAutoDownloadOrdersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadOrders' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsAutoDownloadOrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_DownloadFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LZD_DownloadFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LZD_DownloadFromDate' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_DownloadFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerID' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMatchWithStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsMatchWithStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMatchWithStockID' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsMatchWithStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMatchWithBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsMatchWithBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMatchWithBarcode' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsMatchWithBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludeShippingFee() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsIncludeShippingFeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludeShippingFee' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsIncludeShippingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsLockGenerateCusInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsLockGenerateCusInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLockGenerateCusInvoice' in table 'AcLazadaStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsLockGenerateCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateCusInvoiceforOpen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsGenerateCusInvoiceforOpenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateCusInvoiceforOpen' in table 'AcLazadaStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsGenerateCusInvoiceforOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateCusInvoiceforCompleted() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsGenerateCusInvoiceforCompletedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateCusInvoiceforCompleted' in table 'AcLazadaStore' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsGenerateCusInvoiceforCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_CusInvoicePrefixSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LZD_CusInvoicePrefixSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LZD_CusInvoicePrefixSetting' in table 'AcLazadaStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_CusInvoicePrefixSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_CusInvoiceDocumentPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LZD_CusInvoiceDocumentPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LZD_CusInvoiceDocumentPrefix' in table 'AcLazadaStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_CusInvoiceDocumentPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_GenerateCusInvoiceFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LZD_GenerateCusInvoiceFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LZD_GenerateCusInvoiceFromDate' in table 'AcLazadaStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_GenerateCusInvoiceFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationID' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoSyncQuantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsAutoSyncQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoSyncQuantity' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsAutoSyncQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoSyncQuantitySelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AutoSyncQuantitySelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoSyncQuantitySelection' in table 'AcLazadaStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AutoSyncQuantitySelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Return CType(Me(Me.tableAcLazadaStore.LastSyncDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcLazadaStore.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_OrderDownloadFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcLazadaStore.LZD_OrderDownloadFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_OrderDownloadFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_InvoiceGeneratedFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcLazadaStore.LZD_InvoiceGeneratedFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_InvoiceGeneratedFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockIDVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDVoucher' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockIDVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockUOMIDVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDVoucher' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockUOMIDVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LZD_EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.LZD_EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LZD_EffectiveDate' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.LZD_EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUpdateToMultiWarehouse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsUpdateToMultiWarehouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUpdateToMultiWarehouse' in table 'AcLazadaStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsUpdateToMultiWarehouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludeSellerVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsIncludeSellerVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludeSellerVoucher' in table 'AcLazadaStore' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsIncludeSellerVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDSellerVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockIDSellerVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDSellerVoucher' in table 'AcLazadaStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockIDSellerVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDSellerVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockUOMIDSellerVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDSellerVoucher' in table 'AcLazadaStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockUOMIDSellerVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludePlatformVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.IsIncludePlatformVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludePlatformVoucher' in table 'AcLazadaStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.IsIncludePlatformVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDPlatformVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockIDPlatformVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDPlatformVoucher' in table 'AcLazadaStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockIDPlatformVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDPlatformVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLazadaStore.AcStockUOMIDPlatformVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDPlatformVoucher' in table 'AcLazadaStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLazadaStore.AcStockUOMIDPlatformVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLazadaAPIURLNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LazadaAPIURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLazadaAPIURLNull()
            Me(Me.tableAcLazadaStore.LazadaAPIURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLazadaAPIVersionNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LazadaAPIVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLazadaAPIVersionNull()
            Me(Me.tableAcLazadaStore.LazadaAPIVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLazadaAPIUserIDNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LazadaAPIUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLazadaAPIUserIDNull()
            Me(Me.tableAcLazadaStore.LazadaAPIUserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLazadaAPIKeyNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LazadaAPIKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLazadaAPIKeyNull()
            Me(Me.tableAcLazadaStore.LazadaAPIKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcLazadaStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcLazadaStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcLazadaStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcLazadaStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLazadaAuthorizeCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LazadaAuthorizeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLazadaAuthorizeCodeNull()
            Me(Me.tableAcLazadaStore.LazadaAuthorizeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLazadaAccessTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LazadaAccessTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLazadaAccessTokenNull()
            Me(Me.tableAcLazadaStore.LazadaAccessTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenExpireInNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenExpireInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenExpireInNull()
            Me(Me.tableAcLazadaStore.AccessTokenExpireInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenDateGeneratedNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenDateGeneratedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenDateGeneratedNull()
            Me(Me.tableAcLazadaStore.AccessTokenDateGeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenDateExpiryNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenDateExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenDateExpiryNull()
            Me(Me.tableAcLazadaStore.AccessTokenDateExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefreshTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.RefreshTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefreshTokenNull()
            Me(Me.tableAcLazadaStore.RefreshTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefreshTokenExpireInNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.RefreshTokenExpireInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefreshTokenExpireInNull()
            Me(Me.tableAcLazadaStore.RefreshTokenExpireInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefreshTokenDateGeneratedNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.RefreshTokenDateGeneratedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefreshTokenDateGeneratedNull()
            Me(Me.tableAcLazadaStore.RefreshTokenDateGeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefreshTokenExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.RefreshTokenExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefreshTokenExpiryDateNull()
            Me(Me.tableAcLazadaStore.RefreshTokenExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenCountryNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenCountryNull()
            Me(Me.tableAcLazadaStore.AccessTokenCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenAccountNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenAccountNull()
            Me(Me.tableAcLazadaStore.AccessTokenAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenSellerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenSellerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenSellerIDNull()
            Me(Me.tableAcLazadaStore.AccessTokenSellerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenUserIDNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenUserIDNull()
            Me(Me.tableAcLazadaStore.AccessTokenUserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenShortCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AccessTokenShortCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenShortCodeNull()
            Me(Me.tableAcLazadaStore.AccessTokenShortCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadProductsNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsAutoDownloadProductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadProductsNull()
            Me(Me.tableAcLazadaStore.IsAutoDownloadProductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadOrdersNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsAutoDownloadOrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadOrdersNull()
            Me(Me.tableAcLazadaStore.IsAutoDownloadOrdersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLZD_DownloadFromDateNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LZD_DownloadFromDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLZD_DownloadFromDateNull()
            Me(Me.tableAcLazadaStore.LZD_DownloadFromDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCustomerIDNull()
            Me(Me.tableAcLazadaStore.AcCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMatchWithStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsMatchWithStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMatchWithStockIDNull()
            Me(Me.tableAcLazadaStore.IsMatchWithStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMatchWithBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsMatchWithBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMatchWithBarcodeNull()
            Me(Me.tableAcLazadaStore.IsMatchWithBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIncludeShippingFeeNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsIncludeShippingFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIncludeShippingFeeNull()
            Me(Me.tableAcLazadaStore.IsIncludeShippingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsLockGenerateCusInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsLockGenerateCusInvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsLockGenerateCusInvoiceNull()
            Me(Me.tableAcLazadaStore.IsLockGenerateCusInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateCusInvoiceforOpenNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsGenerateCusInvoiceforOpenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateCusInvoiceforOpenNull()
            Me(Me.tableAcLazadaStore.IsGenerateCusInvoiceforOpenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateCusInvoiceforCompletedNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsGenerateCusInvoiceforCompletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateCusInvoiceforCompletedNull()
            Me(Me.tableAcLazadaStore.IsGenerateCusInvoiceforCompletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLZD_CusInvoicePrefixSettingNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LZD_CusInvoicePrefixSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLZD_CusInvoicePrefixSettingNull()
            Me(Me.tableAcLazadaStore.LZD_CusInvoicePrefixSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLZD_CusInvoiceDocumentPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LZD_CusInvoiceDocumentPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLZD_CusInvoiceDocumentPrefixNull()
            Me(Me.tableAcLazadaStore.LZD_CusInvoiceDocumentPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLZD_GenerateCusInvoiceFromDateNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LZD_GenerateCusInvoiceFromDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLZD_GenerateCusInvoiceFromDateNull()
            Me(Me.tableAcLazadaStore.LZD_GenerateCusInvoiceFromDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationIDNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationIDNull()
            Me(Me.tableAcLazadaStore.AcLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDShippingNull()
            Me(Me.tableAcLazadaStore.AcStockIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockUOMIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDShippingNull()
            Me(Me.tableAcLazadaStore.AcStockUOMIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoSyncQuantityNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsAutoSyncQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoSyncQuantityNull()
            Me(Me.tableAcLazadaStore.IsAutoSyncQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoSyncQuantitySelectionNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AutoSyncQuantitySelectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoSyncQuantitySelectionNull()
            Me(Me.tableAcLazadaStore.AutoSyncQuantitySelectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockIDVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDVoucherNull()
            Me(Me.tableAcLazadaStore.AcStockIDVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockUOMIDVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDVoucherNull()
            Me(Me.tableAcLazadaStore.AcStockUOMIDVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLZD_EffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.LZD_EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLZD_EffectiveDateNull()
            Me(Me.tableAcLazadaStore.LZD_EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsUpdateToMultiWarehouseNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsUpdateToMultiWarehouseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsUpdateToMultiWarehouseNull()
            Me(Me.tableAcLazadaStore.IsUpdateToMultiWarehouseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIncludeSellerVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsIncludeSellerVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIncludeSellerVoucherNull()
            Me(Me.tableAcLazadaStore.IsIncludeSellerVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDSellerVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockIDSellerVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDSellerVoucherNull()
            Me(Me.tableAcLazadaStore.AcStockIDSellerVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDSellerVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockUOMIDSellerVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDSellerVoucherNull()
            Me(Me.tableAcLazadaStore.AcStockUOMIDSellerVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIncludePlatformVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.IsIncludePlatformVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIncludePlatformVoucherNull()
            Me(Me.tableAcLazadaStore.IsIncludePlatformVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDPlatformVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockIDPlatformVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDPlatformVoucherNull()
            Me(Me.tableAcLazadaStore.AcStockIDPlatformVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDPlatformVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcLazadaStore.AcStockUOMIDPlatformVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDPlatformVoucherNull()
            Me(Me.tableAcLazadaStore.AcStockUOMIDPlatformVoucherColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcLazadaStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcLazadaStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcLazadaStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcLazadaStoreRow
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

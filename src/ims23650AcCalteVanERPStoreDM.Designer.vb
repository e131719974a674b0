Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims23650AcCalteVanERPStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims23650AcCalteVanERPStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCalteVanERPStore As AcCalteVanERPStoreDataTable
    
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
            If (Not (ds.Tables("AcCalteVanERPStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcCalteVanERPStoreDataTable(ds.Tables("AcCalteVanERPStore")))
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
    Public ReadOnly Property AcCalteVanERPStore() As AcCalteVanERPStoreDataTable
        Get
            Return Me.tableAcCalteVanERPStore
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
        Dim cln As ims23650AcCalteVanERPStoreDM = CType(MyBase.Clone,ims23650AcCalteVanERPStoreDM)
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
            If (Not (ds.Tables("AcCalteVanERPStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcCalteVanERPStoreDataTable(ds.Tables("AcCalteVanERPStore")))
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
        Me.tableAcCalteVanERPStore = CType(MyBase.Tables("AcCalteVanERPStore"),AcCalteVanERPStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCalteVanERPStore) Is Nothing) Then
                Me.tableAcCalteVanERPStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims23650AcCalteVanERPStoreDM"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ims23650AcCalteVanERPStoreDM.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCalteVanERPStore = New AcCalteVanERPStoreDataTable()
        MyBase.Tables.Add(Me.tableAcCalteVanERPStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCalteVanERPStore() As Boolean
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
        Dim ds As ims23650AcCalteVanERPStoreDM = New ims23650AcCalteVanERPStoreDM()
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
    Public Delegate Sub AcCalteVanERPStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCalteVanERPStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcCalteVanERPStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCalteVanERPStoreRow)
        
        Private columnAcCalteVanERPStoreID As Global.System.Data.DataColumn
        
        Private columnAcCalteVanERPStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnStoreEmail As Global.System.Data.DataColumn
        
        Private columnSecretKey As Global.System.Data.DataColumn
        
        Private columnPartnerToken As Global.System.Data.DataColumn
        
        Private columnAccessToken As Global.System.Data.DataColumn
        
        Private columnSGE_EffectiveDate As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnIsIncludeShippingFee As Global.System.Data.DataColumn
        
        Private columnAcStockIDShipping As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDShipping As Global.System.Data.DataColumn
        
        Private columnIsUpdateToMultiWarehouse As Global.System.Data.DataColumn
        
        Private columnSGE_CalteVanERPCustomerID As Global.System.Data.DataColumn
        
        Private columnSGE_CusInvoicePrefixSetting As Global.System.Data.DataColumn
        
        Private columnSGE_CusInvoiceDocumentPrefix As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadItems As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadProducts As Global.System.Data.DataColumn
        
        Private columnIsMatchWithStockID As Global.System.Data.DataColumn
        
        Private columnIsMatchWithBarcode As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadOrders As Global.System.Data.DataColumn
        
        Private columnSGE_OrderDownloadFromDays As Global.System.Data.DataColumn
        
        Private columnIsLockGenerateCusInvoice As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoice As Global.System.Data.DataColumn
        
        Private columnSGE_InvoiceGeneratedFromDays As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadCustomers As Global.System.Data.DataColumn
        
        Private columnSGE_CustomerIDPrefixSetting As Global.System.Data.DataColumn
        
        Private columnSGE_CusIDPrefix As Global.System.Data.DataColumn
        
        Private columnIsAutoSyncQuantity As Global.System.Data.DataColumn
        
        Private columnAutoSyncQuantitySelection As Global.System.Data.DataColumn
        
        Private columnLastSyncDate As Global.System.Data.DataColumn
        
        Private columnSGE_DefaultWarehouse_ID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnIsEnableSerialNo As Global.System.Data.DataColumn
        
        Private columnSGE_SalesOrderDocumentPrefix As Global.System.Data.DataColumn
        
        Private columnIsGenerateSalesOrder As Global.System.Data.DataColumn
        
        Private columnSGE_SalesOrderGeneratedFromDays As Global.System.Data.DataColumn
        
        Private columnIsIncludeVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockIDVoucher As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDVoucher As Global.System.Data.DataColumn
        
        Private columnOrderDownloadAsyncLimit As Global.System.Data.DataColumn
        
        Private columnIsEnableSGEPurchaseOrder As Global.System.Data.DataColumn
        
        Private columnSGE_Vendor_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCalteVanERPStore"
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
        Public ReadOnly Property AcCalteVanERPStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCalteVanERPStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCalteVanERPStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCalteVanERPStoreDesc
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
        Public ReadOnly Property StoreEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecretKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecretKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartnerTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessToken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_EffectiveDate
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
        Public ReadOnly Property IsIncludeShippingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIncludeShippingFee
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
        Public ReadOnly Property IsUpdateToMultiWarehouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUpdateToMultiWarehouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_CalteVanERPCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_CalteVanERPCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_CusInvoicePrefixSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_CusInvoicePrefixSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_CusInvoiceDocumentPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_CusInvoiceDocumentPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoDownloadItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoDownloadItems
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
        Public ReadOnly Property IsAutoDownloadOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoDownloadOrders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_OrderDownloadFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_OrderDownloadFromDays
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
        Public ReadOnly Property IsGenerateCusInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenerateCusInvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_InvoiceGeneratedFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_InvoiceGeneratedFromDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoDownloadCustomersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoDownloadCustomers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_CustomerIDPrefixSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_CustomerIDPrefixSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_CusIDPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_CusIDPrefix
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
        Public ReadOnly Property SGE_DefaultWarehouse_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_DefaultWarehouse_ID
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
        Public ReadOnly Property IsEnableSerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_SalesOrderDocumentPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_SalesOrderDocumentPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGenerateSalesOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenerateSalesOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_SalesOrderGeneratedFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_SalesOrderGeneratedFromDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsIncludeVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIncludeVoucher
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
        Public ReadOnly Property OrderDownloadAsyncLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDownloadAsyncLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSGEPurchaseOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSGEPurchaseOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SGE_Vendor_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGE_Vendor_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCalteVanERPStoreRow
            Get
                Return CType(Me.Rows(index),AcCalteVanERPStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanERPStoreRowChanging As AcCalteVanERPStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanERPStoreRowChanged As AcCalteVanERPStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanERPStoreRowDeleting As AcCalteVanERPStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanERPStoreRowDeleted As AcCalteVanERPStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCalteVanERPStoreRow(ByVal row As AcCalteVanERPStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCalteVanERPStoreRow( _
                    ByVal AcCalteVanERPStoreID As String,  _
                    ByVal AcCalteVanERPStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal StoreEmail As String,  _
                    ByVal SecretKey As String,  _
                    ByVal PartnerToken As String,  _
                    ByVal AccessToken As String,  _
                    ByVal SGE_EffectiveDate As Date,  _
                    ByVal AcLocationID As String,  _
                    ByVal IsIncludeShippingFee As String,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsUpdateToMultiWarehouse As String,  _
                    ByVal SGE_CalteVanERPCustomerID As String,  _
                    ByVal SGE_CusInvoicePrefixSetting As String,  _
                    ByVal SGE_CusInvoiceDocumentPrefix As String,  _
                    ByVal IsAutoDownloadItems As String,  _
                    ByVal IsAutoDownloadProducts As String,  _
                    ByVal IsMatchWithStockID As String,  _
                    ByVal IsMatchWithBarcode As String,  _
                    ByVal IsAutoDownloadOrders As String,  _
                    ByVal SGE_OrderDownloadFromDays As Integer,  _
                    ByVal IsLockGenerateCusInvoice As String,  _
                    ByVal IsGenerateCusInvoice As String,  _
                    ByVal SGE_InvoiceGeneratedFromDays As Integer,  _
                    ByVal IsAutoDownloadCustomers As String,  _
                    ByVal SGE_CustomerIDPrefixSetting As String,  _
                    ByVal SGE_CusIDPrefix As String,  _
                    ByVal IsAutoSyncQuantity As String,  _
                    ByVal AutoSyncQuantitySelection As String,  _
                    ByVal LastSyncDate As Date,  _
                    ByVal SGE_DefaultWarehouse_ID As Long,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsEnableSerialNo As String,  _
                    ByVal SGE_SalesOrderDocumentPrefix As String,  _
                    ByVal IsGenerateSalesOrder As String,  _
                    ByVal SGE_SalesOrderGeneratedFromDays As Integer,  _
                    ByVal IsIncludeVoucher As String,  _
                    ByVal AcStockIDVoucher As String,  _
                    ByVal AcStockUOMIDVoucher As String,  _
                    ByVal OrderDownloadAsyncLimit As Integer,  _
                    ByVal IsEnableSGEPurchaseOrder As String,  _
                    ByVal SGE_Vendor_ID As Long) As AcCalteVanERPStoreRow
            Dim rowAcCalteVanERPStoreRow As AcCalteVanERPStoreRow = CType(Me.NewRow,AcCalteVanERPStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcCalteVanERPStoreID, AcCalteVanERPStoreDesc, AcCompanyID, IsActive, StoreEmail, SecretKey, PartnerToken, AccessToken, SGE_EffectiveDate, AcLocationID, IsIncludeShippingFee, AcStockIDShipping, AcStockUOMIDShipping, IsUpdateToMultiWarehouse, SGE_CalteVanERPCustomerID, SGE_CusInvoicePrefixSetting, SGE_CusInvoiceDocumentPrefix, IsAutoDownloadItems, IsAutoDownloadProducts, IsMatchWithStockID, IsMatchWithBarcode, IsAutoDownloadOrders, SGE_OrderDownloadFromDays, IsLockGenerateCusInvoice, IsGenerateCusInvoice, SGE_InvoiceGeneratedFromDays, IsAutoDownloadCustomers, SGE_CustomerIDPrefixSetting, SGE_CusIDPrefix, IsAutoSyncQuantity, AutoSyncQuantitySelection, LastSyncDate, SGE_DefaultWarehouse_ID, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsEnableSerialNo, SGE_SalesOrderDocumentPrefix, IsGenerateSalesOrder, SGE_SalesOrderGeneratedFromDays, IsIncludeVoucher, AcStockIDVoucher, AcStockUOMIDVoucher, OrderDownloadAsyncLimit, IsEnableSGEPurchaseOrder, SGE_Vendor_ID}
            rowAcCalteVanERPStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCalteVanERPStoreRow)
            Return rowAcCalteVanERPStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCalteVanERPStoreID(ByVal AcCalteVanERPStoreID As String) As AcCalteVanERPStoreRow
            Return CType(Me.Rows.Find(New Object() {AcCalteVanERPStoreID}),AcCalteVanERPStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCalteVanERPStoreDataTable = CType(MyBase.Clone,AcCalteVanERPStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCalteVanERPStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCalteVanERPStoreID = MyBase.Columns("AcCalteVanERPStoreID")
            Me.columnAcCalteVanERPStoreDesc = MyBase.Columns("AcCalteVanERPStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnStoreEmail = MyBase.Columns("StoreEmail")
            Me.columnSecretKey = MyBase.Columns("SecretKey")
            Me.columnPartnerToken = MyBase.Columns("PartnerToken")
            Me.columnAccessToken = MyBase.Columns("AccessToken")
            Me.columnSGE_EffectiveDate = MyBase.Columns("SGE_EffectiveDate")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnIsIncludeShippingFee = MyBase.Columns("IsIncludeShippingFee")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnIsUpdateToMultiWarehouse = MyBase.Columns("IsUpdateToMultiWarehouse")
            Me.columnSGE_CalteVanERPCustomerID = MyBase.Columns("SGE_CalteVanERPCustomerID")
            Me.columnSGE_CusInvoicePrefixSetting = MyBase.Columns("SGE_CusInvoicePrefixSetting")
            Me.columnSGE_CusInvoiceDocumentPrefix = MyBase.Columns("SGE_CusInvoiceDocumentPrefix")
            Me.columnIsAutoDownloadItems = MyBase.Columns("IsAutoDownloadItems")
            Me.columnIsAutoDownloadProducts = MyBase.Columns("IsAutoDownloadProducts")
            Me.columnIsMatchWithStockID = MyBase.Columns("IsMatchWithStockID")
            Me.columnIsMatchWithBarcode = MyBase.Columns("IsMatchWithBarcode")
            Me.columnIsAutoDownloadOrders = MyBase.Columns("IsAutoDownloadOrders")
            Me.columnSGE_OrderDownloadFromDays = MyBase.Columns("SGE_OrderDownloadFromDays")
            Me.columnIsLockGenerateCusInvoice = MyBase.Columns("IsLockGenerateCusInvoice")
            Me.columnIsGenerateCusInvoice = MyBase.Columns("IsGenerateCusInvoice")
            Me.columnSGE_InvoiceGeneratedFromDays = MyBase.Columns("SGE_InvoiceGeneratedFromDays")
            Me.columnIsAutoDownloadCustomers = MyBase.Columns("IsAutoDownloadCustomers")
            Me.columnSGE_CustomerIDPrefixSetting = MyBase.Columns("SGE_CustomerIDPrefixSetting")
            Me.columnSGE_CusIDPrefix = MyBase.Columns("SGE_CusIDPrefix")
            Me.columnIsAutoSyncQuantity = MyBase.Columns("IsAutoSyncQuantity")
            Me.columnAutoSyncQuantitySelection = MyBase.Columns("AutoSyncQuantitySelection")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
            Me.columnSGE_DefaultWarehouse_ID = MyBase.Columns("SGE_DefaultWarehouse_ID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsEnableSerialNo = MyBase.Columns("IsEnableSerialNo")
            Me.columnSGE_SalesOrderDocumentPrefix = MyBase.Columns("SGE_SalesOrderDocumentPrefix")
            Me.columnIsGenerateSalesOrder = MyBase.Columns("IsGenerateSalesOrder")
            Me.columnSGE_SalesOrderGeneratedFromDays = MyBase.Columns("SGE_SalesOrderGeneratedFromDays")
            Me.columnIsIncludeVoucher = MyBase.Columns("IsIncludeVoucher")
            Me.columnAcStockIDVoucher = MyBase.Columns("AcStockIDVoucher")
            Me.columnAcStockUOMIDVoucher = MyBase.Columns("AcStockUOMIDVoucher")
            Me.columnOrderDownloadAsyncLimit = MyBase.Columns("OrderDownloadAsyncLimit")
            Me.columnIsEnableSGEPurchaseOrder = MyBase.Columns("IsEnableSGEPurchaseOrder")
            Me.columnSGE_Vendor_ID = MyBase.Columns("SGE_Vendor_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCalteVanERPStoreID = New Global.System.Data.DataColumn("AcCalteVanERPStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCalteVanERPStoreID)
            Me.columnAcCalteVanERPStoreDesc = New Global.System.Data.DataColumn("AcCalteVanERPStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCalteVanERPStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnStoreEmail = New Global.System.Data.DataColumn("StoreEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreEmail)
            Me.columnSecretKey = New Global.System.Data.DataColumn("SecretKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecretKey)
            Me.columnPartnerToken = New Global.System.Data.DataColumn("PartnerToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerToken)
            Me.columnAccessToken = New Global.System.Data.DataColumn("AccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessToken)
            Me.columnSGE_EffectiveDate = New Global.System.Data.DataColumn("SGE_EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_EffectiveDate)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnIsIncludeShippingFee = New Global.System.Data.DataColumn("IsIncludeShippingFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeShippingFee)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnIsUpdateToMultiWarehouse = New Global.System.Data.DataColumn("IsUpdateToMultiWarehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToMultiWarehouse)
            Me.columnSGE_CalteVanERPCustomerID = New Global.System.Data.DataColumn("SGE_CalteVanERPCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_CalteVanERPCustomerID)
            Me.columnSGE_CusInvoicePrefixSetting = New Global.System.Data.DataColumn("SGE_CusInvoicePrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_CusInvoicePrefixSetting)
            Me.columnSGE_CusInvoiceDocumentPrefix = New Global.System.Data.DataColumn("SGE_CusInvoiceDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_CusInvoiceDocumentPrefix)
            Me.columnIsAutoDownloadItems = New Global.System.Data.DataColumn("IsAutoDownloadItems", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadItems)
            Me.columnIsAutoDownloadProducts = New Global.System.Data.DataColumn("IsAutoDownloadProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadProducts)
            Me.columnIsMatchWithStockID = New Global.System.Data.DataColumn("IsMatchWithStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithStockID)
            Me.columnIsMatchWithBarcode = New Global.System.Data.DataColumn("IsMatchWithBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMatchWithBarcode)
            Me.columnIsAutoDownloadOrders = New Global.System.Data.DataColumn("IsAutoDownloadOrders", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadOrders)
            Me.columnSGE_OrderDownloadFromDays = New Global.System.Data.DataColumn("SGE_OrderDownloadFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_OrderDownloadFromDays)
            Me.columnIsLockGenerateCusInvoice = New Global.System.Data.DataColumn("IsLockGenerateCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLockGenerateCusInvoice)
            Me.columnIsGenerateCusInvoice = New Global.System.Data.DataColumn("IsGenerateCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoice)
            Me.columnSGE_InvoiceGeneratedFromDays = New Global.System.Data.DataColumn("SGE_InvoiceGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_InvoiceGeneratedFromDays)
            Me.columnIsAutoDownloadCustomers = New Global.System.Data.DataColumn("IsAutoDownloadCustomers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadCustomers)
            Me.columnSGE_CustomerIDPrefixSetting = New Global.System.Data.DataColumn("SGE_CustomerIDPrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_CustomerIDPrefixSetting)
            Me.columnSGE_CusIDPrefix = New Global.System.Data.DataColumn("SGE_CusIDPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_CusIDPrefix)
            Me.columnIsAutoSyncQuantity = New Global.System.Data.DataColumn("IsAutoSyncQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoSyncQuantity)
            Me.columnAutoSyncQuantitySelection = New Global.System.Data.DataColumn("AutoSyncQuantitySelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSyncQuantitySelection)
            Me.columnLastSyncDate = New Global.System.Data.DataColumn("LastSyncDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDate)
            Me.columnSGE_DefaultWarehouse_ID = New Global.System.Data.DataColumn("SGE_DefaultWarehouse_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_DefaultWarehouse_ID)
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
            Me.columnIsEnableSerialNo = New Global.System.Data.DataColumn("IsEnableSerialNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSerialNo)
            Me.columnSGE_SalesOrderDocumentPrefix = New Global.System.Data.DataColumn("SGE_SalesOrderDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_SalesOrderDocumentPrefix)
            Me.columnIsGenerateSalesOrder = New Global.System.Data.DataColumn("IsGenerateSalesOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateSalesOrder)
            Me.columnSGE_SalesOrderGeneratedFromDays = New Global.System.Data.DataColumn("SGE_SalesOrderGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_SalesOrderGeneratedFromDays)
            Me.columnIsIncludeVoucher = New Global.System.Data.DataColumn("IsIncludeVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncludeVoucher)
            Me.columnAcStockIDVoucher = New Global.System.Data.DataColumn("AcStockIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDVoucher)
            Me.columnAcStockUOMIDVoucher = New Global.System.Data.DataColumn("AcStockUOMIDVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDVoucher)
            Me.columnOrderDownloadAsyncLimit = New Global.System.Data.DataColumn("OrderDownloadAsyncLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDownloadAsyncLimit)
            Me.columnIsEnableSGEPurchaseOrder = New Global.System.Data.DataColumn("IsEnableSGEPurchaseOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSGEPurchaseOrder)
            Me.columnSGE_Vendor_ID = New Global.System.Data.DataColumn("SGE_Vendor_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGE_Vendor_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCalteVanERPStore", New Global.System.Data.DataColumn() {Me.columnAcCalteVanERPStoreID}, true))
            Me.columnAcCalteVanERPStoreID.AllowDBNull = false
            Me.columnAcCalteVanERPStoreID.Unique = true
            Me.columnAcCalteVanERPStoreID.Caption = "Store ID"
            Me.columnAcCalteVanERPStoreID.MaxLength = 20
            Me.columnAcCalteVanERPStoreDesc.AllowDBNull = false
            Me.columnAcCalteVanERPStoreDesc.Caption = "Description"
            Me.columnAcCalteVanERPStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnStoreEmail.Caption = "Store Email"
            Me.columnStoreEmail.MaxLength = 300
            Me.columnSecretKey.Caption = "Secret Key"
            Me.columnSecretKey.MaxLength = 300
            Me.columnPartnerToken.Caption = "Partner Token"
            Me.columnPartnerToken.MaxLength = 300
            Me.columnAccessToken.Caption = "Access Token"
            Me.columnAccessToken.MaxLength = 300
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnIsIncludeShippingFee.MaxLength = 1
            Me.columnAcStockIDShipping.MaxLength = 40
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnIsUpdateToMultiWarehouse.MaxLength = 1
            Me.columnSGE_CalteVanERPCustomerID.MaxLength = 20
            Me.columnSGE_CusInvoicePrefixSetting.MaxLength = 20
            Me.columnSGE_CusInvoiceDocumentPrefix.MaxLength = 20
            Me.columnIsAutoDownloadItems.MaxLength = 1
            Me.columnIsAutoDownloadProducts.MaxLength = 1
            Me.columnIsMatchWithStockID.MaxLength = 1
            Me.columnIsMatchWithBarcode.MaxLength = 1
            Me.columnIsAutoDownloadOrders.MaxLength = 1
            Me.columnIsLockGenerateCusInvoice.MaxLength = 1
            Me.columnIsGenerateCusInvoice.MaxLength = 1
            Me.columnIsAutoDownloadCustomers.MaxLength = 1
            Me.columnIsAutoSyncQuantity.MaxLength = 1
            Me.columnAutoSyncQuantitySelection.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnIsEnableSerialNo.MaxLength = 1
            Me.columnSGE_SalesOrderDocumentPrefix.Caption = "Sales Order Document Prefix"
            Me.columnIsGenerateSalesOrder.MaxLength = 1
            Me.columnIsEnableSGEPurchaseOrder.MaxLength = 1
            Me.columnSGE_Vendor_ID.Caption = "Vendor ID"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCalteVanERPStoreRow() As AcCalteVanERPStoreRow
            Return CType(Me.NewRow,AcCalteVanERPStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCalteVanERPStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCalteVanERPStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCalteVanERPStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCalteVanERPStoreRowChanged(Me, New AcCalteVanERPStoreRowChangeEvent(CType(e.Row,AcCalteVanERPStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCalteVanERPStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCalteVanERPStoreRowChanging(Me, New AcCalteVanERPStoreRowChangeEvent(CType(e.Row,AcCalteVanERPStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCalteVanERPStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCalteVanERPStoreRowDeleted(Me, New AcCalteVanERPStoreRowChangeEvent(CType(e.Row,AcCalteVanERPStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCalteVanERPStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCalteVanERPStoreRowDeleting(Me, New AcCalteVanERPStoreRowChangeEvent(CType(e.Row,AcCalteVanERPStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCalteVanERPStoreRow(ByVal row As AcCalteVanERPStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims23650AcCalteVanERPStoreDM = New ims23650AcCalteVanERPStoreDM()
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
            attribute2.FixedValue = "AcCalteVanERPStoreDataTable"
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
    Public Class AcCalteVanERPStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCalteVanERPStore As AcCalteVanERPStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCalteVanERPStore = CType(Me.Table,AcCalteVanERPStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCalteVanERPStoreID() As String
            Get
                Return CType(Me(Me.tableAcCalteVanERPStore.AcCalteVanERPStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcCalteVanERPStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCalteVanERPStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcCalteVanERPStore.AcCalteVanERPStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcCalteVanERPStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCalteVanERPStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcCalteVanERPStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.StoreEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreEmail' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.StoreEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecretKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SecretKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecretKey' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SecretKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartnerToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.PartnerTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartnerToken' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.PartnerTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessToken' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_EffectiveDate' in table 'AcCalteVanERPStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationID' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludeShippingFee() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsIncludeShippingFeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludeShippingFee' in table 'AcCalteVanERPStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsIncludeShippingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcCalteVanERPStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'AcCalteVanERPStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUpdateToMultiWarehouse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsUpdateToMultiWarehouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUpdateToMultiWarehouse' in table 'AcCalteVanERPStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsUpdateToMultiWarehouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_CalteVanERPCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_CalteVanERPCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_CalteVanERPCustomerID' in table 'AcCalteVanERPStore' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_CalteVanERPCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_CusInvoicePrefixSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_CusInvoicePrefixSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_CusInvoicePrefixSetting' in table 'AcCalteVanERPStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_CusInvoicePrefixSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_CusInvoiceDocumentPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_CusInvoiceDocumentPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_CusInvoiceDocumentPrefix' in table 'AcCalteVanERPStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_CusInvoiceDocumentPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadItems() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsAutoDownloadItemsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadItems' in table 'AcCalteVanERPStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsAutoDownloadItemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadProducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsAutoDownloadProductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadProducts' in table 'AcCalteVanERPStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsAutoDownloadProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMatchWithStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsMatchWithStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMatchWithStockID' in table 'AcCalteVanERPStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsMatchWithStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMatchWithBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsMatchWithBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMatchWithBarcode' in table 'AcCalteVanERPStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsMatchWithBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadOrders() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsAutoDownloadOrdersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadOrders' in table 'AcCalteVanERPStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsAutoDownloadOrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_OrderDownloadFromDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_OrderDownloadFromDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_OrderDownloadFromDays' in table 'AcCalteVanERPStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_OrderDownloadFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsLockGenerateCusInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsLockGenerateCusInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLockGenerateCusInvoice' in table 'AcCalteVanERPStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsLockGenerateCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateCusInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsGenerateCusInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateCusInvoice' in table 'AcCalteVanERPStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsGenerateCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_InvoiceGeneratedFromDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_InvoiceGeneratedFromDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_InvoiceGeneratedFromDays' in table 'AcCalteVanERPStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_InvoiceGeneratedFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadCustomers() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsAutoDownloadCustomersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadCustomers' in table 'AcCalteVanERPStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsAutoDownloadCustomersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_CustomerIDPrefixSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_CustomerIDPrefixSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_CustomerIDPrefixSetting' in table 'AcCalteVanERPStore' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_CustomerIDPrefixSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_CusIDPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_CusIDPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_CusIDPrefix' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_CusIDPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoSyncQuantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsAutoSyncQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoSyncQuantity' in table 'AcCalteVanERPStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsAutoSyncQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoSyncQuantitySelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AutoSyncQuantitySelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoSyncQuantitySelection' in table 'AcCalteVanERPStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AutoSyncQuantitySelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.LastSyncDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSyncDate' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_DefaultWarehouse_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_DefaultWarehouse_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_DefaultWarehouse_ID' in table 'AcCalteVanERPStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_DefaultWarehouse_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcCalteVanERPStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSerialNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsEnableSerialNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableSerialNo' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsEnableSerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_SalesOrderDocumentPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_SalesOrderDocumentPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_SalesOrderDocumentPrefix' in table 'AcCalteVanERPStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_SalesOrderDocumentPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateSalesOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsGenerateSalesOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateSalesOrder' in table 'AcCalteVanERPStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsGenerateSalesOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_SalesOrderGeneratedFromDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_SalesOrderGeneratedFromDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_SalesOrderGeneratedFromDays' in table 'AcCalteVanERPStor"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_SalesOrderGeneratedFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludeVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsIncludeVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludeVoucher' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsIncludeVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AcStockIDVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDVoucher' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcStockIDVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.AcStockUOMIDVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDVoucher' in table 'AcCalteVanERPStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.AcStockUOMIDVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderDownloadAsyncLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.OrderDownloadAsyncLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderDownloadAsyncLimit' in table 'AcCalteVanERPStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.OrderDownloadAsyncLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSGEPurchaseOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.IsEnableSGEPurchaseOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableSGEPurchaseOrder' in table 'AcCalteVanERPStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.IsEnableSGEPurchaseOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SGE_Vendor_ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanERPStore.SGE_Vendor_IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGE_Vendor_ID' in table 'AcCalteVanERPStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanERPStore.SGE_Vendor_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreEmailNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.StoreEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreEmailNull()
            Me(Me.tableAcCalteVanERPStore.StoreEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecretKeyNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SecretKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecretKeyNull()
            Me(Me.tableAcCalteVanERPStore.SecretKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPartnerTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.PartnerTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPartnerTokenNull()
            Me(Me.tableAcCalteVanERPStore.PartnerTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AccessTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenNull()
            Me(Me.tableAcCalteVanERPStore.AccessTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_EffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_EffectiveDateNull()
            Me(Me.tableAcCalteVanERPStore.SGE_EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AcLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationIDNull()
            Me(Me.tableAcCalteVanERPStore.AcLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIncludeShippingFeeNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsIncludeShippingFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIncludeShippingFeeNull()
            Me(Me.tableAcCalteVanERPStore.IsIncludeShippingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AcStockIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDShippingNull()
            Me(Me.tableAcCalteVanERPStore.AcStockIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AcStockUOMIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDShippingNull()
            Me(Me.tableAcCalteVanERPStore.AcStockUOMIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsUpdateToMultiWarehouseNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsUpdateToMultiWarehouseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsUpdateToMultiWarehouseNull()
            Me(Me.tableAcCalteVanERPStore.IsUpdateToMultiWarehouseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_CalteVanERPCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_CalteVanERPCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_CalteVanERPCustomerIDNull()
            Me(Me.tableAcCalteVanERPStore.SGE_CalteVanERPCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_CusInvoicePrefixSettingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_CusInvoicePrefixSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_CusInvoicePrefixSettingNull()
            Me(Me.tableAcCalteVanERPStore.SGE_CusInvoicePrefixSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_CusInvoiceDocumentPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_CusInvoiceDocumentPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_CusInvoiceDocumentPrefixNull()
            Me(Me.tableAcCalteVanERPStore.SGE_CusInvoiceDocumentPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadItemsNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsAutoDownloadItemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadItemsNull()
            Me(Me.tableAcCalteVanERPStore.IsAutoDownloadItemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadProductsNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsAutoDownloadProductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadProductsNull()
            Me(Me.tableAcCalteVanERPStore.IsAutoDownloadProductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMatchWithStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsMatchWithStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMatchWithStockIDNull()
            Me(Me.tableAcCalteVanERPStore.IsMatchWithStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMatchWithBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsMatchWithBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMatchWithBarcodeNull()
            Me(Me.tableAcCalteVanERPStore.IsMatchWithBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadOrdersNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsAutoDownloadOrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadOrdersNull()
            Me(Me.tableAcCalteVanERPStore.IsAutoDownloadOrdersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_OrderDownloadFromDaysNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_OrderDownloadFromDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_OrderDownloadFromDaysNull()
            Me(Me.tableAcCalteVanERPStore.SGE_OrderDownloadFromDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsLockGenerateCusInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsLockGenerateCusInvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsLockGenerateCusInvoiceNull()
            Me(Me.tableAcCalteVanERPStore.IsLockGenerateCusInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateCusInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsGenerateCusInvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateCusInvoiceNull()
            Me(Me.tableAcCalteVanERPStore.IsGenerateCusInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_InvoiceGeneratedFromDaysNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_InvoiceGeneratedFromDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_InvoiceGeneratedFromDaysNull()
            Me(Me.tableAcCalteVanERPStore.SGE_InvoiceGeneratedFromDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadCustomersNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsAutoDownloadCustomersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadCustomersNull()
            Me(Me.tableAcCalteVanERPStore.IsAutoDownloadCustomersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_CustomerIDPrefixSettingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_CustomerIDPrefixSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_CustomerIDPrefixSettingNull()
            Me(Me.tableAcCalteVanERPStore.SGE_CustomerIDPrefixSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_CusIDPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_CusIDPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_CusIDPrefixNull()
            Me(Me.tableAcCalteVanERPStore.SGE_CusIDPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoSyncQuantityNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsAutoSyncQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoSyncQuantityNull()
            Me(Me.tableAcCalteVanERPStore.IsAutoSyncQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoSyncQuantitySelectionNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AutoSyncQuantitySelectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoSyncQuantitySelectionNull()
            Me(Me.tableAcCalteVanERPStore.AutoSyncQuantitySelectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastSyncDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.LastSyncDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastSyncDateNull()
            Me(Me.tableAcCalteVanERPStore.LastSyncDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_DefaultWarehouse_IDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_DefaultWarehouse_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_DefaultWarehouse_IDNull()
            Me(Me.tableAcCalteVanERPStore.SGE_DefaultWarehouse_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcCalteVanERPStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcCalteVanERPStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcCalteVanERPStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcCalteVanERPStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsEnableSerialNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableSerialNoNull()
            Me(Me.tableAcCalteVanERPStore.IsEnableSerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_SalesOrderDocumentPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_SalesOrderDocumentPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_SalesOrderDocumentPrefixNull()
            Me(Me.tableAcCalteVanERPStore.SGE_SalesOrderDocumentPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateSalesOrderNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsGenerateSalesOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateSalesOrderNull()
            Me(Me.tableAcCalteVanERPStore.IsGenerateSalesOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_SalesOrderGeneratedFromDaysNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_SalesOrderGeneratedFromDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_SalesOrderGeneratedFromDaysNull()
            Me(Me.tableAcCalteVanERPStore.SGE_SalesOrderGeneratedFromDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIncludeVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsIncludeVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIncludeVoucherNull()
            Me(Me.tableAcCalteVanERPStore.IsIncludeVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AcStockIDVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDVoucherNull()
            Me(Me.tableAcCalteVanERPStore.AcStockIDVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.AcStockUOMIDVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDVoucherNull()
            Me(Me.tableAcCalteVanERPStore.AcStockUOMIDVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderDownloadAsyncLimitNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.OrderDownloadAsyncLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderDownloadAsyncLimitNull()
            Me(Me.tableAcCalteVanERPStore.OrderDownloadAsyncLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableSGEPurchaseOrderNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.IsEnableSGEPurchaseOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableSGEPurchaseOrderNull()
            Me(Me.tableAcCalteVanERPStore.IsEnableSGEPurchaseOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSGE_Vendor_IDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanERPStore.SGE_Vendor_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSGE_Vendor_IDNull()
            Me(Me.tableAcCalteVanERPStore.SGE_Vendor_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcCalteVanERPStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcCalteVanERPStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcCalteVanERPStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcCalteVanERPStoreRow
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

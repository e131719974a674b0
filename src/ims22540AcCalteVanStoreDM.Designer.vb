Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22540AcCalteVanStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims22540AcCalteVanStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCalteVanStore As AcCalteVanStoreDataTable
    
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
            If (Not (ds.Tables("AcCalteVanStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcCalteVanStoreDataTable(ds.Tables("AcCalteVanStore")))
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
    Public ReadOnly Property AcCalteVanStore() As AcCalteVanStoreDataTable
        Get
            Return Me.tableAcCalteVanStore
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
        Dim cln As ims22540AcCalteVanStoreDM = CType(MyBase.Clone,ims22540AcCalteVanStoreDM)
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
            If (Not (ds.Tables("AcCalteVanStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcCalteVanStoreDataTable(ds.Tables("AcCalteVanStore")))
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
        Me.tableAcCalteVanStore = CType(MyBase.Tables("AcCalteVanStore"),AcCalteVanStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCalteVanStore) Is Nothing) Then
                Me.tableAcCalteVanStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22540AcCalteVanStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCalteVanStore = New AcCalteVanStoreDataTable()
        MyBase.Tables.Add(Me.tableAcCalteVanStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCalteVanStore() As Boolean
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
        Dim ds As ims22540AcCalteVanStoreDM = New ims22540AcCalteVanStoreDM()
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
    Public Delegate Sub AcCalteVanStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCalteVanStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcCalteVanStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCalteVanStoreRow)
        
        Private columnAcCalteVanStoreID As Global.System.Data.DataColumn
        
        Private columnAcCalteVanStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCalteVanAPIURL As Global.System.Data.DataColumn
        
        Private columnCalteVanAPIKey As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadProducts As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadOrders As Global.System.Data.DataColumn
        
        Private columnSG_OrderCutOffDate As Global.System.Data.DataColumn
        
        Private columnSG_DownloadFromDate As Global.System.Data.DataColumn
        
        Private columnSG_CalteVanCustomerID As Global.System.Data.DataColumn
        
        Private columnSG_LazadaCustomerID As Global.System.Data.DataColumn
        
        Private columnSG_ShopeeCustomerID As Global.System.Data.DataColumn
        
        Private columnIsMatchWithStockID As Global.System.Data.DataColumn
        
        Private columnIsMatchWithBarcode As Global.System.Data.DataColumn
        
        Private columnIsIncludeShippingFee As Global.System.Data.DataColumn
        
        Private columnIsLockGenerateCusInvoice As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoiceforOpen As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoiceforCompleted As Global.System.Data.DataColumn
        
        Private columnSG_CusInvoicePrefixSetting As Global.System.Data.DataColumn
        
        Private columnSG_CusInvoiceDocumentPrefix As Global.System.Data.DataColumn
        
        Private columnSG_GenerateCusInvoiceFromDate As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnSG_UpdaterSetting As Global.System.Data.DataColumn
        
        Private columnSG_UpdaterLocationID As Global.System.Data.DataColumn
        
        Private columnIsAutoDownloadCustomers As Global.System.Data.DataColumn
        
        Private columnSG_CusIDPrefixSetting As Global.System.Data.DataColumn
        
        Private columnSG_CusIDPrefix As Global.System.Data.DataColumn
        
        Private columnIsGenerateCusInvoiceforOpenPaid As Global.System.Data.DataColumn
        
        Private columnSG_PrestoMallCustomerID As Global.System.Data.DataColumn
        
        Private columnSG_LelongCustomerID As Global.System.Data.DataColumn
        
        Private columnSG_YoubeliCustomerID As Global.System.Data.DataColumn
        
        Private columnSG_Qoo10CustomerID As Global.System.Data.DataColumn
        
        Private columnSG_LmallCustomerID As Global.System.Data.DataColumn
        
        Private columnSG_ZaloraCustomerID As Global.System.Data.DataColumn
        
        Private columnAcStockIDShipping As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDShipping As Global.System.Data.DataColumn
        
        Private columnIsAutoSyncQuantity As Global.System.Data.DataColumn
        
        Private columnAutoSyncQuantitySelection As Global.System.Data.DataColumn
        
        Private columnLastSyncDate As Global.System.Data.DataColumn
        
        Private columnSG_OrderDownloadFromDays As Global.System.Data.DataColumn
        
        Private columnSG_InvoiceGeneratedFromDays As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCalteVanStore"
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
        Public ReadOnly Property AcCalteVanStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCalteVanStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCalteVanStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCalteVanStoreDesc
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
        Public ReadOnly Property CalteVanAPIURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalteVanAPIURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CalteVanAPIKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalteVanAPIKey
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
        Public ReadOnly Property SG_OrderCutOffDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_OrderCutOffDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_DownloadFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_DownloadFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_CalteVanCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_CalteVanCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_LazadaCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_LazadaCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_ShopeeCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_ShopeeCustomerID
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
        Public ReadOnly Property SG_CusInvoicePrefixSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_CusInvoicePrefixSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_CusInvoiceDocumentPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_CusInvoiceDocumentPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_GenerateCusInvoiceFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_GenerateCusInvoiceFromDate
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
        Public ReadOnly Property SG_UpdaterSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_UpdaterSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_UpdaterLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_UpdaterLocationID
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
        Public ReadOnly Property SG_CusIDPrefixSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_CusIDPrefixSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_CusIDPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_CusIDPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGenerateCusInvoiceforOpenPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGenerateCusInvoiceforOpenPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_PrestoMallCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_PrestoMallCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_LelongCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_LelongCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_YoubeliCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_YoubeliCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_Qoo10CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_Qoo10CustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_LmallCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_LmallCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_ZaloraCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_ZaloraCustomerID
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
        Public ReadOnly Property SG_OrderDownloadFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_OrderDownloadFromDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SG_InvoiceGeneratedFromDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG_InvoiceGeneratedFromDays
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCalteVanStoreRow
            Get
                Return CType(Me.Rows(index),AcCalteVanStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanStoreRowChanging As AcCalteVanStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanStoreRowChanged As AcCalteVanStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanStoreRowDeleting As AcCalteVanStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCalteVanStoreRowDeleted As AcCalteVanStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCalteVanStoreRow(ByVal row As AcCalteVanStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCalteVanStoreRow( _
                    ByVal AcCalteVanStoreID As String,  _
                    ByVal AcCalteVanStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal CalteVanAPIURL As String,  _
                    ByVal CalteVanAPIKey As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsAutoDownloadProducts As String,  _
                    ByVal IsAutoDownloadOrders As String,  _
                    ByVal SG_OrderCutOffDate As Date,  _
                    ByVal SG_DownloadFromDate As Date,  _
                    ByVal SG_CalteVanCustomerID As String,  _
                    ByVal SG_LazadaCustomerID As String,  _
                    ByVal SG_ShopeeCustomerID As String,  _
                    ByVal IsMatchWithStockID As String,  _
                    ByVal IsMatchWithBarcode As String,  _
                    ByVal IsIncludeShippingFee As String,  _
                    ByVal IsLockGenerateCusInvoice As String,  _
                    ByVal IsGenerateCusInvoiceforOpen As String,  _
                    ByVal IsGenerateCusInvoiceforCompleted As String,  _
                    ByVal SG_CusInvoicePrefixSetting As String,  _
                    ByVal SG_CusInvoiceDocumentPrefix As String,  _
                    ByVal SG_GenerateCusInvoiceFromDate As Date,  _
                    ByVal AcLocationID As String,  _
                    ByVal SG_UpdaterSetting As String,  _
                    ByVal SG_UpdaterLocationID As String,  _
                    ByVal IsAutoDownloadCustomers As String,  _
                    ByVal SG_CusIDPrefixSetting As String,  _
                    ByVal SG_CusIDPrefix As String,  _
                    ByVal IsGenerateCusInvoiceforOpenPaid As String,  _
                    ByVal SG_PrestoMallCustomerID As String,  _
                    ByVal SG_LelongCustomerID As String,  _
                    ByVal SG_YoubeliCustomerID As String,  _
                    ByVal SG_Qoo10CustomerID As String,  _
                    ByVal SG_LmallCustomerID As String,  _
                    ByVal SG_ZaloraCustomerID As String,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsAutoSyncQuantity As String,  _
                    ByVal AutoSyncQuantitySelection As String,  _
                    ByVal LastSyncDate As Date,  _
                    ByVal SG_OrderDownloadFromDays As Integer,  _
                    ByVal SG_InvoiceGeneratedFromDays As Integer) As AcCalteVanStoreRow
            Dim rowAcCalteVanStoreRow As AcCalteVanStoreRow = CType(Me.NewRow,AcCalteVanStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcCalteVanStoreID, AcCalteVanStoreDesc, AcCompanyID, IsActive, CalteVanAPIURL, CalteVanAPIKey, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsAutoDownloadProducts, IsAutoDownloadOrders, SG_OrderCutOffDate, SG_DownloadFromDate, SG_CalteVanCustomerID, SG_LazadaCustomerID, SG_ShopeeCustomerID, IsMatchWithStockID, IsMatchWithBarcode, IsIncludeShippingFee, IsLockGenerateCusInvoice, IsGenerateCusInvoiceforOpen, IsGenerateCusInvoiceforCompleted, SG_CusInvoicePrefixSetting, SG_CusInvoiceDocumentPrefix, SG_GenerateCusInvoiceFromDate, AcLocationID, SG_UpdaterSetting, SG_UpdaterLocationID, IsAutoDownloadCustomers, SG_CusIDPrefixSetting, SG_CusIDPrefix, IsGenerateCusInvoiceforOpenPaid, SG_PrestoMallCustomerID, SG_LelongCustomerID, SG_YoubeliCustomerID, SG_Qoo10CustomerID, SG_LmallCustomerID, SG_ZaloraCustomerID, AcStockIDShipping, AcStockUOMIDShipping, IsAutoSyncQuantity, AutoSyncQuantitySelection, LastSyncDate, SG_OrderDownloadFromDays, SG_InvoiceGeneratedFromDays}
            rowAcCalteVanStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCalteVanStoreRow)
            Return rowAcCalteVanStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCalteVanStoreID(ByVal AcCalteVanStoreID As String) As AcCalteVanStoreRow
            Return CType(Me.Rows.Find(New Object() {AcCalteVanStoreID}),AcCalteVanStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCalteVanStoreDataTable = CType(MyBase.Clone,AcCalteVanStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCalteVanStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCalteVanStoreID = MyBase.Columns("AcCalteVanStoreID")
            Me.columnAcCalteVanStoreDesc = MyBase.Columns("AcCalteVanStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCalteVanAPIURL = MyBase.Columns("CalteVanAPIURL")
            Me.columnCalteVanAPIKey = MyBase.Columns("CalteVanAPIKey")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsAutoDownloadProducts = MyBase.Columns("IsAutoDownloadProducts")
            Me.columnIsAutoDownloadOrders = MyBase.Columns("IsAutoDownloadOrders")
            Me.columnSG_OrderCutOffDate = MyBase.Columns("SG_OrderCutOffDate")
            Me.columnSG_DownloadFromDate = MyBase.Columns("SG_DownloadFromDate")
            Me.columnSG_CalteVanCustomerID = MyBase.Columns("SG_CalteVanCustomerID")
            Me.columnSG_LazadaCustomerID = MyBase.Columns("SG_LazadaCustomerID")
            Me.columnSG_ShopeeCustomerID = MyBase.Columns("SG_ShopeeCustomerID")
            Me.columnIsMatchWithStockID = MyBase.Columns("IsMatchWithStockID")
            Me.columnIsMatchWithBarcode = MyBase.Columns("IsMatchWithBarcode")
            Me.columnIsIncludeShippingFee = MyBase.Columns("IsIncludeShippingFee")
            Me.columnIsLockGenerateCusInvoice = MyBase.Columns("IsLockGenerateCusInvoice")
            Me.columnIsGenerateCusInvoiceforOpen = MyBase.Columns("IsGenerateCusInvoiceforOpen")
            Me.columnIsGenerateCusInvoiceforCompleted = MyBase.Columns("IsGenerateCusInvoiceforCompleted")
            Me.columnSG_CusInvoicePrefixSetting = MyBase.Columns("SG_CusInvoicePrefixSetting")
            Me.columnSG_CusInvoiceDocumentPrefix = MyBase.Columns("SG_CusInvoiceDocumentPrefix")
            Me.columnSG_GenerateCusInvoiceFromDate = MyBase.Columns("SG_GenerateCusInvoiceFromDate")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnSG_UpdaterSetting = MyBase.Columns("SG_UpdaterSetting")
            Me.columnSG_UpdaterLocationID = MyBase.Columns("SG_UpdaterLocationID")
            Me.columnIsAutoDownloadCustomers = MyBase.Columns("IsAutoDownloadCustomers")
            Me.columnSG_CusIDPrefixSetting = MyBase.Columns("SG_CusIDPrefixSetting")
            Me.columnSG_CusIDPrefix = MyBase.Columns("SG_CusIDPrefix")
            Me.columnIsGenerateCusInvoiceforOpenPaid = MyBase.Columns("IsGenerateCusInvoiceforOpenPaid")
            Me.columnSG_PrestoMallCustomerID = MyBase.Columns("SG_PrestoMallCustomerID")
            Me.columnSG_LelongCustomerID = MyBase.Columns("SG_LelongCustomerID")
            Me.columnSG_YoubeliCustomerID = MyBase.Columns("SG_YoubeliCustomerID")
            Me.columnSG_Qoo10CustomerID = MyBase.Columns("SG_Qoo10CustomerID")
            Me.columnSG_LmallCustomerID = MyBase.Columns("SG_LmallCustomerID")
            Me.columnSG_ZaloraCustomerID = MyBase.Columns("SG_ZaloraCustomerID")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnIsAutoSyncQuantity = MyBase.Columns("IsAutoSyncQuantity")
            Me.columnAutoSyncQuantitySelection = MyBase.Columns("AutoSyncQuantitySelection")
            Me.columnLastSyncDate = MyBase.Columns("LastSyncDate")
            Me.columnSG_OrderDownloadFromDays = MyBase.Columns("SG_OrderDownloadFromDays")
            Me.columnSG_InvoiceGeneratedFromDays = MyBase.Columns("SG_InvoiceGeneratedFromDays")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCalteVanStoreID = New Global.System.Data.DataColumn("AcCalteVanStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCalteVanStoreID)
            Me.columnAcCalteVanStoreDesc = New Global.System.Data.DataColumn("AcCalteVanStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCalteVanStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnCalteVanAPIURL = New Global.System.Data.DataColumn("CalteVanAPIURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalteVanAPIURL)
            Me.columnCalteVanAPIKey = New Global.System.Data.DataColumn("CalteVanAPIKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalteVanAPIKey)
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
            Me.columnIsAutoDownloadProducts = New Global.System.Data.DataColumn("IsAutoDownloadProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadProducts)
            Me.columnIsAutoDownloadOrders = New Global.System.Data.DataColumn("IsAutoDownloadOrders", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadOrders)
            Me.columnSG_OrderCutOffDate = New Global.System.Data.DataColumn("SG_OrderCutOffDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_OrderCutOffDate)
            Me.columnSG_DownloadFromDate = New Global.System.Data.DataColumn("SG_DownloadFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_DownloadFromDate)
            Me.columnSG_CalteVanCustomerID = New Global.System.Data.DataColumn("SG_CalteVanCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_CalteVanCustomerID)
            Me.columnSG_LazadaCustomerID = New Global.System.Data.DataColumn("SG_LazadaCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_LazadaCustomerID)
            Me.columnSG_ShopeeCustomerID = New Global.System.Data.DataColumn("SG_ShopeeCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_ShopeeCustomerID)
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
            Me.columnSG_CusInvoicePrefixSetting = New Global.System.Data.DataColumn("SG_CusInvoicePrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_CusInvoicePrefixSetting)
            Me.columnSG_CusInvoiceDocumentPrefix = New Global.System.Data.DataColumn("SG_CusInvoiceDocumentPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_CusInvoiceDocumentPrefix)
            Me.columnSG_GenerateCusInvoiceFromDate = New Global.System.Data.DataColumn("SG_GenerateCusInvoiceFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_GenerateCusInvoiceFromDate)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnSG_UpdaterSetting = New Global.System.Data.DataColumn("SG_UpdaterSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_UpdaterSetting)
            Me.columnSG_UpdaterLocationID = New Global.System.Data.DataColumn("SG_UpdaterLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_UpdaterLocationID)
            Me.columnIsAutoDownloadCustomers = New Global.System.Data.DataColumn("IsAutoDownloadCustomers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoDownloadCustomers)
            Me.columnSG_CusIDPrefixSetting = New Global.System.Data.DataColumn("SG_CusIDPrefixSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_CusIDPrefixSetting)
            Me.columnSG_CusIDPrefix = New Global.System.Data.DataColumn("SG_CusIDPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_CusIDPrefix)
            Me.columnIsGenerateCusInvoiceforOpenPaid = New Global.System.Data.DataColumn("IsGenerateCusInvoiceforOpenPaid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGenerateCusInvoiceforOpenPaid)
            Me.columnSG_PrestoMallCustomerID = New Global.System.Data.DataColumn("SG_PrestoMallCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_PrestoMallCustomerID)
            Me.columnSG_LelongCustomerID = New Global.System.Data.DataColumn("SG_LelongCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_LelongCustomerID)
            Me.columnSG_YoubeliCustomerID = New Global.System.Data.DataColumn("SG_YoubeliCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_YoubeliCustomerID)
            Me.columnSG_Qoo10CustomerID = New Global.System.Data.DataColumn("SG_Qoo10CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_Qoo10CustomerID)
            Me.columnSG_LmallCustomerID = New Global.System.Data.DataColumn("SG_LmallCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_LmallCustomerID)
            Me.columnSG_ZaloraCustomerID = New Global.System.Data.DataColumn("SG_ZaloraCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_ZaloraCustomerID)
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
            Me.columnSG_OrderDownloadFromDays = New Global.System.Data.DataColumn("SG_OrderDownloadFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_OrderDownloadFromDays)
            Me.columnSG_InvoiceGeneratedFromDays = New Global.System.Data.DataColumn("SG_InvoiceGeneratedFromDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG_InvoiceGeneratedFromDays)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCalteVanStore", New Global.System.Data.DataColumn() {Me.columnAcCalteVanStoreID}, true))
            Me.columnAcCalteVanStoreID.AllowDBNull = false
            Me.columnAcCalteVanStoreID.Unique = true
            Me.columnAcCalteVanStoreID.Caption = "Store ID"
            Me.columnAcCalteVanStoreID.MaxLength = 20
            Me.columnAcCalteVanStoreDesc.AllowDBNull = false
            Me.columnAcCalteVanStoreDesc.Caption = "Description"
            Me.columnAcCalteVanStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnCalteVanAPIURL.Caption = "API URL"
            Me.columnCalteVanAPIURL.MaxLength = 300
            Me.columnCalteVanAPIKey.Caption = "API Key"
            Me.columnCalteVanAPIKey.MaxLength = 300
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnIsAutoDownloadProducts.Caption = "Auto Download Products"
            Me.columnIsAutoDownloadProducts.MaxLength = 1
            Me.columnIsAutoDownloadOrders.Caption = "Auto Download Orders"
            Me.columnIsAutoDownloadOrders.MaxLength = 1
            Me.columnSG_OrderCutOffDate.Caption = "Order Cut-Off Date"
            Me.columnSG_DownloadFromDate.Caption = "Download Orders From Date"
            Me.columnSG_CalteVanCustomerID.Caption = "CalteVan Customer ID"
            Me.columnSG_CalteVanCustomerID.MaxLength = 20
            Me.columnSG_LazadaCustomerID.Caption = "Lazada Customer ID"
            Me.columnSG_LazadaCustomerID.MaxLength = 20
            Me.columnSG_ShopeeCustomerID.Caption = "Shopee Customer ID"
            Me.columnSG_ShopeeCustomerID.MaxLength = 20
            Me.columnIsMatchWithStockID.MaxLength = 1
            Me.columnIsMatchWithBarcode.MaxLength = 1
            Me.columnIsIncludeShippingFee.MaxLength = 1
            Me.columnIsLockGenerateCusInvoice.MaxLength = 1
            Me.columnIsGenerateCusInvoiceforOpen.MaxLength = 1
            Me.columnIsGenerateCusInvoiceforCompleted.MaxLength = 1
            Me.columnSG_CusInvoicePrefixSetting.MaxLength = 20
            Me.columnSG_CusInvoiceDocumentPrefix.Caption = "Document Prefix"
            Me.columnSG_CusInvoiceDocumentPrefix.MaxLength = 10
            Me.columnSG_GenerateCusInvoiceFromDate.Caption = "Generate Customer Invoice From Date"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnSG_UpdaterSetting.MaxLength = 20
            Me.columnSG_UpdaterLocationID.MaxLength = 20
            Me.columnIsAutoDownloadCustomers.Caption = "Auto Download Customers"
            Me.columnIsAutoDownloadCustomers.MaxLength = 1
            Me.columnSG_CusIDPrefixSetting.MaxLength = 20
            Me.columnSG_CusIDPrefix.MaxLength = 20
            Me.columnIsGenerateCusInvoiceforOpenPaid.MaxLength = 1
            Me.columnSG_PrestoMallCustomerID.Caption = "PrestoMall Customer ID"
            Me.columnSG_PrestoMallCustomerID.MaxLength = 20
            Me.columnSG_LelongCustomerID.Caption = "Lelong Customer ID"
            Me.columnSG_LelongCustomerID.MaxLength = 20
            Me.columnSG_YoubeliCustomerID.Caption = "Youbeli Customer ID"
            Me.columnSG_YoubeliCustomerID.MaxLength = 20
            Me.columnSG_Qoo10CustomerID.Caption = "Qoo10 Customer ID"
            Me.columnSG_Qoo10CustomerID.MaxLength = 20
            Me.columnSG_LmallCustomerID.Caption = "Lmall Customer ID"
            Me.columnSG_LmallCustomerID.MaxLength = 20
            Me.columnSG_ZaloraCustomerID.Caption = "Zalora Customer ID"
            Me.columnSG_ZaloraCustomerID.MaxLength = 20
            Me.columnAcStockIDShipping.MaxLength = 40
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnIsAutoSyncQuantity.MaxLength = 1
            Me.columnAutoSyncQuantitySelection.MaxLength = 20
            Me.columnLastSyncDate.AllowDBNull = false
            Me.columnSG_OrderDownloadFromDays.AllowDBNull = false
            Me.columnSG_InvoiceGeneratedFromDays.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCalteVanStoreRow() As AcCalteVanStoreRow
            Return CType(Me.NewRow,AcCalteVanStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCalteVanStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCalteVanStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCalteVanStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCalteVanStoreRowChanged(Me, New AcCalteVanStoreRowChangeEvent(CType(e.Row,AcCalteVanStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCalteVanStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCalteVanStoreRowChanging(Me, New AcCalteVanStoreRowChangeEvent(CType(e.Row,AcCalteVanStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCalteVanStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCalteVanStoreRowDeleted(Me, New AcCalteVanStoreRowChangeEvent(CType(e.Row,AcCalteVanStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCalteVanStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCalteVanStoreRowDeleting(Me, New AcCalteVanStoreRowChangeEvent(CType(e.Row,AcCalteVanStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCalteVanStoreRow(ByVal row As AcCalteVanStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22540AcCalteVanStoreDM = New ims22540AcCalteVanStoreDM()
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
            attribute2.FixedValue = "AcCalteVanStoreDataTable"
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
    Partial Public Class AcCalteVanStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCalteVanStore As AcCalteVanStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCalteVanStore = CType(Me.Table,AcCalteVanStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCalteVanStoreID() As String
            Get
                Return CType(Me(Me.tableAcCalteVanStore.AcCalteVanStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AcCalteVanStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCalteVanStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcCalteVanStore.AcCalteVanStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AcCalteVanStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCalteVanStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcCalteVanStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalteVanAPIURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.CalteVanAPIURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalteVanAPIURL' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.CalteVanAPIURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalteVanAPIKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.CalteVanAPIKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalteVanAPIKey' in table 'AcCalteVanStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.CalteVanAPIKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcCalteVanStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadProducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsAutoDownloadProductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadProducts' in table 'AcCalteVanStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsAutoDownloadProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadOrders() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsAutoDownloadOrdersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadOrders' in table 'AcCalteVanStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsAutoDownloadOrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_OrderCutOffDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_OrderCutOffDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_OrderCutOffDate' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_OrderCutOffDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_DownloadFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_DownloadFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_DownloadFromDate' in table 'AcCalteVanStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_DownloadFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_CalteVanCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_CalteVanCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_CalteVanCustomerID' in table 'AcCalteVanStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_CalteVanCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_LazadaCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_LazadaCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_LazadaCustomerID' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_LazadaCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_ShopeeCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_ShopeeCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_ShopeeCustomerID' in table 'AcCalteVanStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_ShopeeCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMatchWithStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsMatchWithStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMatchWithStockID' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsMatchWithStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMatchWithBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsMatchWithBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMatchWithBarcode' in table 'AcCalteVanStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsMatchWithBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIncludeShippingFee() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsIncludeShippingFeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIncludeShippingFee' in table 'AcCalteVanStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsIncludeShippingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsLockGenerateCusInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsLockGenerateCusInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLockGenerateCusInvoice' in table 'AcCalteVanStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsLockGenerateCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateCusInvoiceforOpen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateCusInvoiceforOpen' in table 'AcCalteVanStore' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateCusInvoiceforCompleted() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforCompletedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateCusInvoiceforCompleted' in table 'AcCalteVanSt"& _ 
                            "ore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_CusInvoicePrefixSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_CusInvoicePrefixSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_CusInvoicePrefixSetting' in table 'AcCalteVanStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_CusInvoicePrefixSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_CusInvoiceDocumentPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_CusInvoiceDocumentPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_CusInvoiceDocumentPrefix' in table 'AcCalteVanStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_CusInvoiceDocumentPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_GenerateCusInvoiceFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_GenerateCusInvoiceFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_GenerateCusInvoiceFromDate' in table 'AcCalteVanStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_GenerateCusInvoiceFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.AcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationID' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_UpdaterSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_UpdaterSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_UpdaterSetting' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_UpdaterSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_UpdaterLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_UpdaterLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_UpdaterLocationID' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_UpdaterLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoDownloadCustomers() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsAutoDownloadCustomersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoDownloadCustomers' in table 'AcCalteVanStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsAutoDownloadCustomersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_CusIDPrefixSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_CusIDPrefixSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_CusIDPrefixSetting' in table 'AcCalteVanStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_CusIDPrefixSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_CusIDPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_CusIDPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_CusIDPrefix' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_CusIDPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGenerateCusInvoiceforOpenPaid() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenPaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGenerateCusInvoiceforOpenPaid' in table 'AcCalteVanStor"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_PrestoMallCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_PrestoMallCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_PrestoMallCustomerID' in table 'AcCalteVanStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_PrestoMallCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_LelongCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_LelongCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_LelongCustomerID' in table 'AcCalteVanStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_LelongCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_YoubeliCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_YoubeliCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_YoubeliCustomerID' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_YoubeliCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_Qoo10CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_Qoo10CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_Qoo10CustomerID' in table 'AcCalteVanStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_Qoo10CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_LmallCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_LmallCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_LmallCustomerID' in table 'AcCalteVanStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_LmallCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_ZaloraCustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.SG_ZaloraCustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG_ZaloraCustomerID' in table 'AcCalteVanStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_ZaloraCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcCalteVanStore' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'AcCalteVanStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoSyncQuantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.IsAutoSyncQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAutoSyncQuantity' in table 'AcCalteVanStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.IsAutoSyncQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoSyncQuantitySelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCalteVanStore.AutoSyncQuantitySelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoSyncQuantitySelection' in table 'AcCalteVanStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCalteVanStore.AutoSyncQuantitySelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastSyncDate() As Date
            Get
                Return CType(Me(Me.tableAcCalteVanStore.LastSyncDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.LastSyncDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_OrderDownloadFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcCalteVanStore.SG_OrderDownloadFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_OrderDownloadFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SG_InvoiceGeneratedFromDays() As Integer
            Get
                Return CType(Me(Me.tableAcCalteVanStore.SG_InvoiceGeneratedFromDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCalteVanStore.SG_InvoiceGeneratedFromDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCalteVanAPIURLNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.CalteVanAPIURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCalteVanAPIURLNull()
            Me(Me.tableAcCalteVanStore.CalteVanAPIURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCalteVanAPIKeyNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.CalteVanAPIKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCalteVanAPIKeyNull()
            Me(Me.tableAcCalteVanStore.CalteVanAPIKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcCalteVanStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcCalteVanStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcCalteVanStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcCalteVanStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadProductsNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsAutoDownloadProductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadProductsNull()
            Me(Me.tableAcCalteVanStore.IsAutoDownloadProductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadOrdersNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsAutoDownloadOrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadOrdersNull()
            Me(Me.tableAcCalteVanStore.IsAutoDownloadOrdersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_OrderCutOffDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_OrderCutOffDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_OrderCutOffDateNull()
            Me(Me.tableAcCalteVanStore.SG_OrderCutOffDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_DownloadFromDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_DownloadFromDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_DownloadFromDateNull()
            Me(Me.tableAcCalteVanStore.SG_DownloadFromDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_CalteVanCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_CalteVanCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_CalteVanCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_CalteVanCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_LazadaCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_LazadaCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_LazadaCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_LazadaCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_ShopeeCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_ShopeeCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_ShopeeCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_ShopeeCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMatchWithStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsMatchWithStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMatchWithStockIDNull()
            Me(Me.tableAcCalteVanStore.IsMatchWithStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMatchWithBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsMatchWithBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMatchWithBarcodeNull()
            Me(Me.tableAcCalteVanStore.IsMatchWithBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsIncludeShippingFeeNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsIncludeShippingFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsIncludeShippingFeeNull()
            Me(Me.tableAcCalteVanStore.IsIncludeShippingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsLockGenerateCusInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsLockGenerateCusInvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsLockGenerateCusInvoiceNull()
            Me(Me.tableAcCalteVanStore.IsLockGenerateCusInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateCusInvoiceforOpenNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateCusInvoiceforOpenNull()
            Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateCusInvoiceforCompletedNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforCompletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateCusInvoiceforCompletedNull()
            Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforCompletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_CusInvoicePrefixSettingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_CusInvoicePrefixSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_CusInvoicePrefixSettingNull()
            Me(Me.tableAcCalteVanStore.SG_CusInvoicePrefixSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_CusInvoiceDocumentPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_CusInvoiceDocumentPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_CusInvoiceDocumentPrefixNull()
            Me(Me.tableAcCalteVanStore.SG_CusInvoiceDocumentPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_GenerateCusInvoiceFromDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_GenerateCusInvoiceFromDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_GenerateCusInvoiceFromDateNull()
            Me(Me.tableAcCalteVanStore.SG_GenerateCusInvoiceFromDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.AcLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationIDNull()
            Me(Me.tableAcCalteVanStore.AcLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_UpdaterSettingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_UpdaterSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_UpdaterSettingNull()
            Me(Me.tableAcCalteVanStore.SG_UpdaterSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_UpdaterLocationIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_UpdaterLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_UpdaterLocationIDNull()
            Me(Me.tableAcCalteVanStore.SG_UpdaterLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoDownloadCustomersNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsAutoDownloadCustomersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoDownloadCustomersNull()
            Me(Me.tableAcCalteVanStore.IsAutoDownloadCustomersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_CusIDPrefixSettingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_CusIDPrefixSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_CusIDPrefixSettingNull()
            Me(Me.tableAcCalteVanStore.SG_CusIDPrefixSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_CusIDPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_CusIDPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_CusIDPrefixNull()
            Me(Me.tableAcCalteVanStore.SG_CusIDPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsGenerateCusInvoiceforOpenPaidNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsGenerateCusInvoiceforOpenPaidNull()
            Me(Me.tableAcCalteVanStore.IsGenerateCusInvoiceforOpenPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_PrestoMallCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_PrestoMallCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_PrestoMallCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_PrestoMallCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_LelongCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_LelongCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_LelongCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_LelongCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_YoubeliCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_YoubeliCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_YoubeliCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_YoubeliCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_Qoo10CustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_Qoo10CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_Qoo10CustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_Qoo10CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_LmallCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_LmallCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_LmallCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_LmallCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSG_ZaloraCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.SG_ZaloraCustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSG_ZaloraCustomerIDNull()
            Me(Me.tableAcCalteVanStore.SG_ZaloraCustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.AcStockIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDShippingNull()
            Me(Me.tableAcCalteVanStore.AcStockIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.AcStockUOMIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDShippingNull()
            Me(Me.tableAcCalteVanStore.AcStockUOMIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAutoSyncQuantityNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.IsAutoSyncQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAutoSyncQuantityNull()
            Me(Me.tableAcCalteVanStore.IsAutoSyncQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoSyncQuantitySelectionNull() As Boolean
            Return Me.IsNull(Me.tableAcCalteVanStore.AutoSyncQuantitySelectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoSyncQuantitySelectionNull()
            Me(Me.tableAcCalteVanStore.AutoSyncQuantitySelectionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcCalteVanStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcCalteVanStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcCalteVanStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcCalteVanStoreRow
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

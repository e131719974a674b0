'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25120AcEInvoiceStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25120AcEInvoiceStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcEInvoiceStore As AcEInvoiceStoreDataTable
    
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
            If (Not (ds.Tables("AcEInvoiceStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceStoreDataTable(ds.Tables("AcEInvoiceStore")))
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
    Public ReadOnly Property AcEInvoiceStore() As AcEInvoiceStoreDataTable
        Get
            Return Me.tableAcEInvoiceStore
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
        Dim cln As ims25120AcEInvoiceStoreDM = CType(MyBase.Clone,ims25120AcEInvoiceStoreDM)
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
            If (Not (ds.Tables("AcEInvoiceStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceStoreDataTable(ds.Tables("AcEInvoiceStore")))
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
        Me.tableAcEInvoiceStore = CType(MyBase.Tables("AcEInvoiceStore"),AcEInvoiceStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcEInvoiceStore) Is Nothing) Then
                Me.tableAcEInvoiceStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25120AcEInvoiceStoreDM"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ims25120AcEInvoiceStoreDM.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcEInvoiceStore = New AcEInvoiceStoreDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceStore() As Boolean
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
        Dim ds As ims25120AcEInvoiceStoreDM = New ims25120AcEInvoiceStoreDM()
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
    Public Delegate Sub AcEInvoiceStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcEInvoiceStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcEInvoiceStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceStoreRow)
        
        Private columnAcEInvoiceStoreID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientSecret As Global.System.Data.DataColumn
        
        Private columnClientLoginOption As Global.System.Data.DataColumn
        
        Private columnEInvoiceVersion As Global.System.Data.DataColumn
        
        Private columnAPIBaseUrl As Global.System.Data.DataColumn
        
        Private columnInvoicingPortalUrl As Global.System.Data.DataColumn
        
        Private columnLoginAsTaxPayerSystemEndpoint As Global.System.Data.DataColumn
        
        Private columnLoginAsIntermediarySystemEndpoint As Global.System.Data.DataColumn
        
        Private columnGetAllDocumentTypesEndpoint As Global.System.Data.DataColumn
        
        Private columnGetDocumentTypeEndpoint As Global.System.Data.DataColumn
        
        Private columnGetDocumentTypeVersionEndpoint As Global.System.Data.DataColumn
        
        Private columnGetNotificationsEndpoint As Global.System.Data.DataColumn
        
        Private columnValidateTaxpayerTINEndpoint As Global.System.Data.DataColumn
        
        Private columnSubmitDocumentsEndpoint As Global.System.Data.DataColumn
        
        Private columnCancelDocumentEndpoint As Global.System.Data.DataColumn
        
        Private columnRejectDocumentEndpoint As Global.System.Data.DataColumn
        
        Private columnGetRecentDocumentsEndpoint As Global.System.Data.DataColumn
        
        Private columnGetSubmissionEndpoint As Global.System.Data.DataColumn
        
        Private columnGetDocumentEndpoint As Global.System.Data.DataColumn
        
        Private columnGetDocumentDetailsEndpoint As Global.System.Data.DataColumn
        
        Private columnSearchDocumentsEndpoint As Global.System.Data.DataColumn
        
        Private columnIsUseForEInvoiceProcess As Global.System.Data.DataColumn
        
        Private columnEffectiveDate As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnTaxpayerSoftCertFileAttachment As Global.System.Data.DataColumn
        
        Private columnTaxpayerSoftCertFileName As Global.System.Data.DataColumn
        
        Private columnTaxpayerSoftCertFilePassword As Global.System.Data.DataColumn
        
        Private columnIntermediarySoftCertFileAttachment As Global.System.Data.DataColumn
        
        Private columnIntermediarySoftCertFileName As Global.System.Data.DataColumn
        
        Private columnIntermediarySoftCertFilePassword As Global.System.Data.DataColumn
        
        Private columnIntermediaryClientID As Global.System.Data.DataColumn
        
        Private columnIntermediaryClientSecret As Global.System.Data.DataColumn
        
        Private columnIntermediaryIsConfigured As Global.System.Data.DataColumn
        
        Private columnIntermediaryLastUpdateDate As Global.System.Data.DataColumn
        
        Private columnIntermediaryLastUpdateBy As Global.System.Data.DataColumn
        
        Private columnAccessTokenLoginDateTime As Global.System.Data.DataColumn
        
        Private columnAccessTokenOnBehalfOf As Global.System.Data.DataColumn
        
        Private columnAccessToken As Global.System.Data.DataColumn
        
        Private columnAccessTokenExpiresIn As Global.System.Data.DataColumn
        
        Private columnAccessTokenExpiresDateTime As Global.System.Data.DataColumn
        
        Private columnClientLoginMethod As Global.System.Data.DataColumn
        
        Private columnClientSecretExpiryDate As Global.System.Data.DataColumn
        
        Private columnIntermediarySoftCertEffectiveDate As Global.System.Data.DataColumn
        
        Private columnIntermediarySoftCertExpirationDate As Global.System.Data.DataColumn
        
        Private columnTaxpayerClientID As Global.System.Data.DataColumn
        
        Private columnTaxpayerClientSecret As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcEInvoiceStore"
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
        Public ReadOnly Property AcEInvoiceStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceStoreDesc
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
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientLoginOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientLoginOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APIBaseUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPIBaseUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvoicingPortalUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoicingPortalUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginAsTaxPayerSystemEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginAsTaxPayerSystemEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginAsIntermediarySystemEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginAsIntermediarySystemEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetAllDocumentTypesEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetAllDocumentTypesEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetDocumentTypeEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetDocumentTypeEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetDocumentTypeVersionEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetDocumentTypeVersionEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetNotificationsEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetNotificationsEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidateTaxpayerTINEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidateTaxpayerTINEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubmitDocumentsEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitDocumentsEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelDocumentEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelDocumentEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RejectDocumentEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejectDocumentEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetRecentDocumentsEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetRecentDocumentsEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetSubmissionEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetSubmissionEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetDocumentEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetDocumentEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GetDocumentDetailsEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetDocumentDetailsEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SearchDocumentsEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchDocumentsEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsUseForEInvoiceProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUseForEInvoiceProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDate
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
        Public ReadOnly Property TaxpayerSoftCertFileAttachmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxpayerSoftCertFileAttachment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxpayerSoftCertFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxpayerSoftCertFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxpayerSoftCertFilePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxpayerSoftCertFilePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediarySoftCertFileAttachmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediarySoftCertFileAttachment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediarySoftCertFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediarySoftCertFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediarySoftCertFilePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediarySoftCertFilePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediaryClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediaryClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediaryClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediaryClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediaryIsConfiguredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediaryIsConfigured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediaryLastUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediaryLastUpdateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediaryLastUpdateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediaryLastUpdateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenLoginDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenLoginDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenOnBehalfOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenOnBehalfOf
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
        Public ReadOnly Property AccessTokenExpiresInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenExpiresIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessTokenExpiresDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessTokenExpiresDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientLoginMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientLoginMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientSecretExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientSecretExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediarySoftCertEffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediarySoftCertEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntermediarySoftCertExpirationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntermediarySoftCertExpirationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxpayerClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxpayerClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxpayerClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxpayerClientSecret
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEInvoiceStoreRow
            Get
                Return CType(Me.Rows(index),AcEInvoiceStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceStoreRowChanging As AcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceStoreRowChanged As AcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceStoreRowDeleting As AcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceStoreRowDeleted As AcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEInvoiceStoreRow(ByVal row As AcEInvoiceStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceStoreRow( _
                    ByVal AcEInvoiceStoreID As String,  _
                    ByVal AcEInvoiceStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal ClientID As String,  _
                    ByVal ClientSecret As String,  _
                    ByVal ClientLoginOption As String,  _
                    ByVal EInvoiceVersion As String,  _
                    ByVal APIBaseUrl As String,  _
                    ByVal InvoicingPortalUrl As String,  _
                    ByVal LoginAsTaxPayerSystemEndpoint As String,  _
                    ByVal LoginAsIntermediarySystemEndpoint As String,  _
                    ByVal GetAllDocumentTypesEndpoint As String,  _
                    ByVal GetDocumentTypeEndpoint As String,  _
                    ByVal GetDocumentTypeVersionEndpoint As String,  _
                    ByVal GetNotificationsEndpoint As String,  _
                    ByVal ValidateTaxpayerTINEndpoint As String,  _
                    ByVal SubmitDocumentsEndpoint As String,  _
                    ByVal CancelDocumentEndpoint As String,  _
                    ByVal RejectDocumentEndpoint As String,  _
                    ByVal GetRecentDocumentsEndpoint As String,  _
                    ByVal GetSubmissionEndpoint As String,  _
                    ByVal GetDocumentEndpoint As String,  _
                    ByVal GetDocumentDetailsEndpoint As String,  _
                    ByVal SearchDocumentsEndpoint As String,  _
                    ByVal IsUseForEInvoiceProcess As String,  _
                    ByVal EffectiveDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal TaxpayerSoftCertFileAttachment() As Byte,  _
                    ByVal TaxpayerSoftCertFileName As String,  _
                    ByVal TaxpayerSoftCertFilePassword As String,  _
                    ByVal IntermediarySoftCertFileAttachment() As Byte,  _
                    ByVal IntermediarySoftCertFileName As String,  _
                    ByVal IntermediarySoftCertFilePassword As String,  _
                    ByVal IntermediaryClientID As String,  _
                    ByVal IntermediaryClientSecret As String,  _
                    ByVal IntermediaryIsConfigured As String,  _
                    ByVal IntermediaryLastUpdateDate As Date,  _
                    ByVal IntermediaryLastUpdateBy As String,  _
                    ByVal AccessTokenLoginDateTime As Date,  _
                    ByVal AccessTokenOnBehalfOf As String,  _
                    ByVal AccessToken As String,  _
                    ByVal AccessTokenExpiresIn As Integer,  _
                    ByVal AccessTokenExpiresDateTime As Date,  _
                    ByVal ClientLoginMethod As String,  _
                    ByVal ClientSecretExpiryDate As Date,  _
                    ByVal IntermediarySoftCertEffectiveDate As Date,  _
                    ByVal IntermediarySoftCertExpirationDate As Date,  _
                    ByVal TaxpayerClientID As String,  _
                    ByVal TaxpayerClientSecret As String) As AcEInvoiceStoreRow
            Dim rowAcEInvoiceStoreRow As AcEInvoiceStoreRow = CType(Me.NewRow,AcEInvoiceStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceStoreID, AcEInvoiceStoreDesc, AcCompanyID, IsActive, ClientID, ClientSecret, ClientLoginOption, EInvoiceVersion, APIBaseUrl, InvoicingPortalUrl, LoginAsTaxPayerSystemEndpoint, LoginAsIntermediarySystemEndpoint, GetAllDocumentTypesEndpoint, GetDocumentTypeEndpoint, GetDocumentTypeVersionEndpoint, GetNotificationsEndpoint, ValidateTaxpayerTINEndpoint, SubmitDocumentsEndpoint, CancelDocumentEndpoint, RejectDocumentEndpoint, GetRecentDocumentsEndpoint, GetSubmissionEndpoint, GetDocumentEndpoint, GetDocumentDetailsEndpoint, SearchDocumentsEndpoint, IsUseForEInvoiceProcess, EffectiveDate, CreateBy, CreateDate, EditBy, EditDate, Stamp, TaxpayerSoftCertFileAttachment, TaxpayerSoftCertFileName, TaxpayerSoftCertFilePassword, IntermediarySoftCertFileAttachment, IntermediarySoftCertFileName, IntermediarySoftCertFilePassword, IntermediaryClientID, IntermediaryClientSecret, IntermediaryIsConfigured, IntermediaryLastUpdateDate, IntermediaryLastUpdateBy, AccessTokenLoginDateTime, AccessTokenOnBehalfOf, AccessToken, AccessTokenExpiresIn, AccessTokenExpiresDateTime, ClientLoginMethod, ClientSecretExpiryDate, IntermediarySoftCertEffectiveDate, IntermediarySoftCertExpirationDate, TaxpayerClientID, TaxpayerClientSecret}
            rowAcEInvoiceStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcEInvoiceStoreRow)
            Return rowAcEInvoiceStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceStoreID(ByVal AcEInvoiceStoreID As String) As AcEInvoiceStoreRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceStoreID}),AcEInvoiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceStoreDataTable = CType(MyBase.Clone,AcEInvoiceStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceStoreID = MyBase.Columns("AcEInvoiceStoreID")
            Me.columnAcEInvoiceStoreDesc = MyBase.Columns("AcEInvoiceStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientSecret = MyBase.Columns("ClientSecret")
            Me.columnClientLoginOption = MyBase.Columns("ClientLoginOption")
            Me.columnEInvoiceVersion = MyBase.Columns("EInvoiceVersion")
            Me.columnAPIBaseUrl = MyBase.Columns("APIBaseUrl")
            Me.columnInvoicingPortalUrl = MyBase.Columns("InvoicingPortalUrl")
            Me.columnLoginAsTaxPayerSystemEndpoint = MyBase.Columns("LoginAsTaxPayerSystemEndpoint")
            Me.columnLoginAsIntermediarySystemEndpoint = MyBase.Columns("LoginAsIntermediarySystemEndpoint")
            Me.columnGetAllDocumentTypesEndpoint = MyBase.Columns("GetAllDocumentTypesEndpoint")
            Me.columnGetDocumentTypeEndpoint = MyBase.Columns("GetDocumentTypeEndpoint")
            Me.columnGetDocumentTypeVersionEndpoint = MyBase.Columns("GetDocumentTypeVersionEndpoint")
            Me.columnGetNotificationsEndpoint = MyBase.Columns("GetNotificationsEndpoint")
            Me.columnValidateTaxpayerTINEndpoint = MyBase.Columns("ValidateTaxpayerTINEndpoint")
            Me.columnSubmitDocumentsEndpoint = MyBase.Columns("SubmitDocumentsEndpoint")
            Me.columnCancelDocumentEndpoint = MyBase.Columns("CancelDocumentEndpoint")
            Me.columnRejectDocumentEndpoint = MyBase.Columns("RejectDocumentEndpoint")
            Me.columnGetRecentDocumentsEndpoint = MyBase.Columns("GetRecentDocumentsEndpoint")
            Me.columnGetSubmissionEndpoint = MyBase.Columns("GetSubmissionEndpoint")
            Me.columnGetDocumentEndpoint = MyBase.Columns("GetDocumentEndpoint")
            Me.columnGetDocumentDetailsEndpoint = MyBase.Columns("GetDocumentDetailsEndpoint")
            Me.columnSearchDocumentsEndpoint = MyBase.Columns("SearchDocumentsEndpoint")
            Me.columnIsUseForEInvoiceProcess = MyBase.Columns("IsUseForEInvoiceProcess")
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnTaxpayerSoftCertFileAttachment = MyBase.Columns("TaxpayerSoftCertFileAttachment")
            Me.columnTaxpayerSoftCertFileName = MyBase.Columns("TaxpayerSoftCertFileName")
            Me.columnTaxpayerSoftCertFilePassword = MyBase.Columns("TaxpayerSoftCertFilePassword")
            Me.columnIntermediarySoftCertFileAttachment = MyBase.Columns("IntermediarySoftCertFileAttachment")
            Me.columnIntermediarySoftCertFileName = MyBase.Columns("IntermediarySoftCertFileName")
            Me.columnIntermediarySoftCertFilePassword = MyBase.Columns("IntermediarySoftCertFilePassword")
            Me.columnIntermediaryClientID = MyBase.Columns("IntermediaryClientID")
            Me.columnIntermediaryClientSecret = MyBase.Columns("IntermediaryClientSecret")
            Me.columnIntermediaryIsConfigured = MyBase.Columns("IntermediaryIsConfigured")
            Me.columnIntermediaryLastUpdateDate = MyBase.Columns("IntermediaryLastUpdateDate")
            Me.columnIntermediaryLastUpdateBy = MyBase.Columns("IntermediaryLastUpdateBy")
            Me.columnAccessTokenLoginDateTime = MyBase.Columns("AccessTokenLoginDateTime")
            Me.columnAccessTokenOnBehalfOf = MyBase.Columns("AccessTokenOnBehalfOf")
            Me.columnAccessToken = MyBase.Columns("AccessToken")
            Me.columnAccessTokenExpiresIn = MyBase.Columns("AccessTokenExpiresIn")
            Me.columnAccessTokenExpiresDateTime = MyBase.Columns("AccessTokenExpiresDateTime")
            Me.columnClientLoginMethod = MyBase.Columns("ClientLoginMethod")
            Me.columnClientSecretExpiryDate = MyBase.Columns("ClientSecretExpiryDate")
            Me.columnIntermediarySoftCertEffectiveDate = MyBase.Columns("IntermediarySoftCertEffectiveDate")
            Me.columnIntermediarySoftCertExpirationDate = MyBase.Columns("IntermediarySoftCertExpirationDate")
            Me.columnTaxpayerClientID = MyBase.Columns("TaxpayerClientID")
            Me.columnTaxpayerClientSecret = MyBase.Columns("TaxpayerClientSecret")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEInvoiceStoreID = New Global.System.Data.DataColumn("AcEInvoiceStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceStoreID)
            Me.columnAcEInvoiceStoreDesc = New Global.System.Data.DataColumn("AcEInvoiceStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientSecret = New Global.System.Data.DataColumn("ClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSecret)
            Me.columnClientLoginOption = New Global.System.Data.DataColumn("ClientLoginOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientLoginOption)
            Me.columnEInvoiceVersion = New Global.System.Data.DataColumn("EInvoiceVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceVersion)
            Me.columnAPIBaseUrl = New Global.System.Data.DataColumn("APIBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPIBaseUrl)
            Me.columnInvoicingPortalUrl = New Global.System.Data.DataColumn("InvoicingPortalUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicingPortalUrl)
            Me.columnLoginAsTaxPayerSystemEndpoint = New Global.System.Data.DataColumn("LoginAsTaxPayerSystemEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginAsTaxPayerSystemEndpoint)
            Me.columnLoginAsIntermediarySystemEndpoint = New Global.System.Data.DataColumn("LoginAsIntermediarySystemEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginAsIntermediarySystemEndpoint)
            Me.columnGetAllDocumentTypesEndpoint = New Global.System.Data.DataColumn("GetAllDocumentTypesEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetAllDocumentTypesEndpoint)
            Me.columnGetDocumentTypeEndpoint = New Global.System.Data.DataColumn("GetDocumentTypeEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetDocumentTypeEndpoint)
            Me.columnGetDocumentTypeVersionEndpoint = New Global.System.Data.DataColumn("GetDocumentTypeVersionEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetDocumentTypeVersionEndpoint)
            Me.columnGetNotificationsEndpoint = New Global.System.Data.DataColumn("GetNotificationsEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetNotificationsEndpoint)
            Me.columnValidateTaxpayerTINEndpoint = New Global.System.Data.DataColumn("ValidateTaxpayerTINEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateTaxpayerTINEndpoint)
            Me.columnSubmitDocumentsEndpoint = New Global.System.Data.DataColumn("SubmitDocumentsEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitDocumentsEndpoint)
            Me.columnCancelDocumentEndpoint = New Global.System.Data.DataColumn("CancelDocumentEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDocumentEndpoint)
            Me.columnRejectDocumentEndpoint = New Global.System.Data.DataColumn("RejectDocumentEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejectDocumentEndpoint)
            Me.columnGetRecentDocumentsEndpoint = New Global.System.Data.DataColumn("GetRecentDocumentsEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetRecentDocumentsEndpoint)
            Me.columnGetSubmissionEndpoint = New Global.System.Data.DataColumn("GetSubmissionEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetSubmissionEndpoint)
            Me.columnGetDocumentEndpoint = New Global.System.Data.DataColumn("GetDocumentEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetDocumentEndpoint)
            Me.columnGetDocumentDetailsEndpoint = New Global.System.Data.DataColumn("GetDocumentDetailsEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetDocumentDetailsEndpoint)
            Me.columnSearchDocumentsEndpoint = New Global.System.Data.DataColumn("SearchDocumentsEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchDocumentsEndpoint)
            Me.columnIsUseForEInvoiceProcess = New Global.System.Data.DataColumn("IsUseForEInvoiceProcess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUseForEInvoiceProcess)
            Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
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
            Me.columnTaxpayerSoftCertFileAttachment = New Global.System.Data.DataColumn("TaxpayerSoftCertFileAttachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerSoftCertFileAttachment)
            Me.columnTaxpayerSoftCertFileName = New Global.System.Data.DataColumn("TaxpayerSoftCertFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerSoftCertFileName)
            Me.columnTaxpayerSoftCertFilePassword = New Global.System.Data.DataColumn("TaxpayerSoftCertFilePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerSoftCertFilePassword)
            Me.columnIntermediarySoftCertFileAttachment = New Global.System.Data.DataColumn("IntermediarySoftCertFileAttachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediarySoftCertFileAttachment)
            Me.columnIntermediarySoftCertFileName = New Global.System.Data.DataColumn("IntermediarySoftCertFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediarySoftCertFileName)
            Me.columnIntermediarySoftCertFilePassword = New Global.System.Data.DataColumn("IntermediarySoftCertFilePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediarySoftCertFilePassword)
            Me.columnIntermediaryClientID = New Global.System.Data.DataColumn("IntermediaryClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediaryClientID)
            Me.columnIntermediaryClientSecret = New Global.System.Data.DataColumn("IntermediaryClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediaryClientSecret)
            Me.columnIntermediaryIsConfigured = New Global.System.Data.DataColumn("IntermediaryIsConfigured", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediaryIsConfigured)
            Me.columnIntermediaryLastUpdateDate = New Global.System.Data.DataColumn("IntermediaryLastUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediaryLastUpdateDate)
            Me.columnIntermediaryLastUpdateBy = New Global.System.Data.DataColumn("IntermediaryLastUpdateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediaryLastUpdateBy)
            Me.columnAccessTokenLoginDateTime = New Global.System.Data.DataColumn("AccessTokenLoginDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenLoginDateTime)
            Me.columnAccessTokenOnBehalfOf = New Global.System.Data.DataColumn("AccessTokenOnBehalfOf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenOnBehalfOf)
            Me.columnAccessToken = New Global.System.Data.DataColumn("AccessToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessToken)
            Me.columnAccessTokenExpiresIn = New Global.System.Data.DataColumn("AccessTokenExpiresIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenExpiresIn)
            Me.columnAccessTokenExpiresDateTime = New Global.System.Data.DataColumn("AccessTokenExpiresDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessTokenExpiresDateTime)
            Me.columnClientLoginMethod = New Global.System.Data.DataColumn("ClientLoginMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientLoginMethod)
            Me.columnClientSecretExpiryDate = New Global.System.Data.DataColumn("ClientSecretExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSecretExpiryDate)
            Me.columnIntermediarySoftCertEffectiveDate = New Global.System.Data.DataColumn("IntermediarySoftCertEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediarySoftCertEffectiveDate)
            Me.columnIntermediarySoftCertExpirationDate = New Global.System.Data.DataColumn("IntermediarySoftCertExpirationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntermediarySoftCertExpirationDate)
            Me.columnTaxpayerClientID = New Global.System.Data.DataColumn("TaxpayerClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerClientID)
            Me.columnTaxpayerClientSecret = New Global.System.Data.DataColumn("TaxpayerClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerClientSecret)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEInvoiceStore", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceStoreID}, true))
            Me.columnAcEInvoiceStoreID.AllowDBNull = false
            Me.columnAcEInvoiceStoreID.Unique = true
            Me.columnAcEInvoiceStoreID.Caption = "Store ID"
            Me.columnAcEInvoiceStoreID.MaxLength = 20
            Me.columnAcEInvoiceStoreDesc.AllowDBNull = false
            Me.columnAcEInvoiceStoreDesc.Caption = "Description"
            Me.columnAcEInvoiceStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.Caption = "Client ID"
            Me.columnClientID.MaxLength = 100
            Me.columnClientSecret.AllowDBNull = false
            Me.columnClientSecret.Caption = "Client Secret"
            Me.columnClientLoginOption.AllowDBNull = false
            Me.columnClientLoginOption.Caption = "Client Login Option (TPS/IS)"
            Me.columnClientLoginOption.DefaultValue = "TPS"
            Me.columnClientLoginOption.MaxLength = 40
            Me.columnEInvoiceVersion.AllowDBNull = false
            Me.columnEInvoiceVersion.Caption = "E-Invoice Version"
            Me.columnEInvoiceVersion.DefaultValue = "1.0"
            Me.columnEInvoiceVersion.MaxLength = 10
            Me.columnAPIBaseUrl.AllowDBNull = false
            Me.columnAPIBaseUrl.Caption = "API Base Url"
            Me.columnAPIBaseUrl.DefaultValue = "https://api.myinvois.hasil.gov.my"
            Me.columnAPIBaseUrl.MaxLength = 1024
            Me.columnInvoicingPortalUrl.AllowDBNull = false
            Me.columnInvoicingPortalUrl.Caption = "Invoicing Portal Url"
            Me.columnInvoicingPortalUrl.DefaultValue = "https://myinvois.hasil.gov.my"
            Me.columnInvoicingPortalUrl.MaxLength = 1024
            Me.columnLoginAsTaxPayerSystemEndpoint.AllowDBNull = false
            Me.columnLoginAsTaxPayerSystemEndpoint.Caption = "Login As Tax Payer System Endpoint"
            Me.columnLoginAsTaxPayerSystemEndpoint.DefaultValue = "/connect/token"
            Me.columnLoginAsTaxPayerSystemEndpoint.MaxLength = 1024
            Me.columnLoginAsIntermediarySystemEndpoint.AllowDBNull = false
            Me.columnLoginAsIntermediarySystemEndpoint.Caption = "Login As Intermediary System Endpoint"
            Me.columnLoginAsIntermediarySystemEndpoint.DefaultValue = "/connect/token"
            Me.columnLoginAsIntermediarySystemEndpoint.MaxLength = 1024
            Me.columnGetAllDocumentTypesEndpoint.AllowDBNull = false
            Me.columnGetAllDocumentTypesEndpoint.Caption = "Get All Document Types Endpoint"
            Me.columnGetAllDocumentTypesEndpoint.DefaultValue = "/api/v1.0/documenttypes"
            Me.columnGetAllDocumentTypesEndpoint.MaxLength = 1024
            Me.columnGetDocumentTypeEndpoint.AllowDBNull = false
            Me.columnGetDocumentTypeEndpoint.Caption = "Get Document Type Endpoint"
            Me.columnGetDocumentTypeEndpoint.DefaultValue = "/api/v1.0/documenttypes/:id"
            Me.columnGetDocumentTypeEndpoint.MaxLength = 1024
            Me.columnGetDocumentTypeVersionEndpoint.AllowDBNull = false
            Me.columnGetDocumentTypeVersionEndpoint.Caption = "GetDocument Type Version Endpoint"
            Me.columnGetDocumentTypeVersionEndpoint.DefaultValue = "/api/v1.0/documenttypes/:Id/versions/:vid"
            Me.columnGetDocumentTypeVersionEndpoint.MaxLength = 1024
            Me.columnGetNotificationsEndpoint.AllowDBNull = false
            Me.columnGetNotificationsEndpoint.Caption = "Get Notifications Endpoint"
            Me.columnGetNotificationsEndpoint.DefaultValue = "/api/v1.0/notifications/taxpayer"
            Me.columnGetNotificationsEndpoint.MaxLength = 1024
            Me.columnValidateTaxpayerTINEndpoint.AllowDBNull = false
            Me.columnValidateTaxpayerTINEndpoint.Caption = "Validate Taxpayer TIN Endpoint"
            Me.columnValidateTaxpayerTINEndpoint.DefaultValue = "/api/v1.0/taxpayer/validate"
            Me.columnValidateTaxpayerTINEndpoint.MaxLength = 1024
            Me.columnSubmitDocumentsEndpoint.AllowDBNull = false
            Me.columnSubmitDocumentsEndpoint.Caption = "Submit Documents Endpoint"
            Me.columnSubmitDocumentsEndpoint.DefaultValue = "/api/v1.0/documentsubmissions"
            Me.columnSubmitDocumentsEndpoint.MaxLength = 1024
            Me.columnCancelDocumentEndpoint.AllowDBNull = false
            Me.columnCancelDocumentEndpoint.Caption = "Cancel Document Endpoint"
            Me.columnCancelDocumentEndpoint.DefaultValue = "/api/v1.0/documents/:uuid/state"
            Me.columnCancelDocumentEndpoint.MaxLength = 1024
            Me.columnRejectDocumentEndpoint.AllowDBNull = false
            Me.columnRejectDocumentEndpoint.Caption = "Reject Document Endpoint"
            Me.columnRejectDocumentEndpoint.DefaultValue = "/api/v1.0/documents/:uuid/state"
            Me.columnRejectDocumentEndpoint.MaxLength = 1024
            Me.columnGetRecentDocumentsEndpoint.AllowDBNull = false
            Me.columnGetRecentDocumentsEndpoint.Caption = "Get Recent Documents Endpoint"
            Me.columnGetRecentDocumentsEndpoint.DefaultValue = "/api/v1.0/documents/recent"
            Me.columnGetRecentDocumentsEndpoint.MaxLength = 1024
            Me.columnGetSubmissionEndpoint.AllowDBNull = false
            Me.columnGetSubmissionEndpoint.Caption = "Get Submission Endpoint"
            Me.columnGetSubmissionEndpoint.DefaultValue = "/api/v1.0/documentsubmissions/"
            Me.columnGetSubmissionEndpoint.MaxLength = 1024
            Me.columnGetDocumentEndpoint.AllowDBNull = false
            Me.columnGetDocumentEndpoint.Caption = "Get Document Endpoint"
            Me.columnGetDocumentEndpoint.DefaultValue = "/api/v1.0/documents/:documentUUID/raw"
            Me.columnGetDocumentEndpoint.MaxLength = 1024
            Me.columnGetDocumentDetailsEndpoint.AllowDBNull = false
            Me.columnGetDocumentDetailsEndpoint.Caption = "Get Document Details Endpoint"
            Me.columnGetDocumentDetailsEndpoint.DefaultValue = "/api/v1.0/documents/:uuid/details"
            Me.columnGetDocumentDetailsEndpoint.MaxLength = 1024
            Me.columnSearchDocumentsEndpoint.AllowDBNull = false
            Me.columnSearchDocumentsEndpoint.Caption = "Search Documents Endpoint"
            Me.columnSearchDocumentsEndpoint.DefaultValue = "/api/v1.0/documents/search"
            Me.columnSearchDocumentsEndpoint.MaxLength = 1024
            Me.columnIsUseForEInvoiceProcess.AllowDBNull = false
            Me.columnIsUseForEInvoiceProcess.Caption = "Is Use For E-Invoice Process"
            Me.columnIsUseForEInvoiceProcess.DefaultValue = "N"
            Me.columnIsUseForEInvoiceProcess.MaxLength = 1
            Me.columnEffectiveDate.AllowDBNull = false
            Me.columnEffectiveDate.Caption = "Effective Date"
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnTaxpayerSoftCertFileAttachment.Caption = "Taxpayer Soft Cert File (p12)"
            Me.columnTaxpayerSoftCertFileName.Caption = "Taxpayer Soft Cert File Name"
            Me.columnTaxpayerSoftCertFileName.MaxLength = 256
            Me.columnTaxpayerSoftCertFilePassword.Caption = "Taxpayer Soft Cert File Password"
            Me.columnIntermediarySoftCertFileAttachment.Caption = "Intermediary Soft Cert File Attachment"
            Me.columnIntermediarySoftCertFileName.Caption = "Intermediary Soft Cert File Name"
            Me.columnIntermediarySoftCertFileName.MaxLength = 256
            Me.columnIntermediarySoftCertFilePassword.Caption = "Intermediary Soft Cert File Password"
            Me.columnIntermediaryClientID.Caption = "Intermediary Client ID"
            Me.columnIntermediaryClientID.DefaultValue = "100"
            Me.columnIntermediaryClientSecret.Caption = "Intermediary Client Secret"
            Me.columnIntermediaryIsConfigured.Caption = "Intermediary Is Configured"
            Me.columnIntermediaryIsConfigured.DefaultValue = "N"
            Me.columnIntermediaryIsConfigured.MaxLength = 1
            Me.columnIntermediaryLastUpdateDate.Caption = "Intermediary Last Update Date"
            Me.columnIntermediaryLastUpdateBy.Caption = "Intermediary Last Update By"
            Me.columnIntermediaryLastUpdateBy.MaxLength = 20
            Me.columnAccessTokenLoginDateTime.Caption = "Access Token Login Date"
            Me.columnAccessTokenOnBehalfOf.Caption = "Access Token (On Behalf Of)"
            Me.columnAccessTokenOnBehalfOf.MaxLength = 100
            Me.columnAccessToken.Caption = "Access Token"
            Me.columnAccessTokenExpiresIn.AllowDBNull = false
            Me.columnAccessTokenExpiresIn.Caption = "Access Token Expires In (Seconds)"
            Me.columnAccessTokenExpiresIn.DefaultValue = 3600
            Me.columnAccessTokenExpiresDateTime.Caption = "Access Token Expires Date"
            Me.columnClientLoginMethod.AllowDBNull = false
            Me.columnClientLoginMethod.Caption = "Client Login Method"
            Me.columnClientLoginMethod.DefaultValue = "Static"
            Me.columnClientLoginMethod.MaxLength = 20
            Me.columnClientSecretExpiryDate.AllowDBNull = false
            Me.columnClientSecretExpiryDate.Caption = "Client Secret Expiry Date"
            Me.columnIntermediarySoftCertEffectiveDate.AllowDBNull = false
            Me.columnIntermediarySoftCertEffectiveDate.Caption = "Intermediary Soft Cert Effective Date"
            Me.columnIntermediarySoftCertExpirationDate.AllowDBNull = false
            Me.columnIntermediarySoftCertExpirationDate.Caption = "Intermediary Soft Cert Expiration Date"
            Me.columnTaxpayerClientID.Caption = "Taxpayer Client ID"
            Me.columnTaxpayerClientID.MaxLength = 100
            Me.columnTaxpayerClientSecret.Caption = "Taxpayer Client Secret"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEInvoiceStoreRow() As AcEInvoiceStoreRow
            Return CType(Me.NewRow,AcEInvoiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEInvoiceStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEInvoiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceStoreRowChanged(Me, New AcEInvoiceStoreRowChangeEvent(CType(e.Row,AcEInvoiceStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceStoreRowChanging(Me, New AcEInvoiceStoreRowChangeEvent(CType(e.Row,AcEInvoiceStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEInvoiceStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceStoreRowDeleted(Me, New AcEInvoiceStoreRowChangeEvent(CType(e.Row,AcEInvoiceStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEInvoiceStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceStoreRowDeleting(Me, New AcEInvoiceStoreRowChangeEvent(CType(e.Row,AcEInvoiceStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEInvoiceStoreRow(ByVal row As AcEInvoiceStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25120AcEInvoiceStoreDM = New ims25120AcEInvoiceStoreDM()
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
            attribute2.FixedValue = "AcEInvoiceStoreDataTable"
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
    Public Class AcEInvoiceStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcEInvoiceStore As AcEInvoiceStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcEInvoiceStore = CType(Me.Table,AcEInvoiceStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceStoreID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.AcEInvoiceStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AcEInvoiceStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.AcEInvoiceStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AcEInvoiceStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientSecret() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.ClientSecretColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.ClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientLoginOption() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.ClientLoginOptionColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.ClientLoginOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.EInvoiceVersionColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APIBaseUrl() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.APIBaseUrlColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.APIBaseUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvoicingPortalUrl() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.InvoicingPortalUrlColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.InvoicingPortalUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginAsTaxPayerSystemEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.LoginAsTaxPayerSystemEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.LoginAsTaxPayerSystemEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginAsIntermediarySystemEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.LoginAsIntermediarySystemEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.LoginAsIntermediarySystemEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetAllDocumentTypesEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetAllDocumentTypesEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetAllDocumentTypesEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentTypeEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetDocumentTypeEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetDocumentTypeEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentTypeVersionEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetDocumentTypeVersionEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetDocumentTypeVersionEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetNotificationsEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetNotificationsEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetNotificationsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidateTaxpayerTINEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.ValidateTaxpayerTINEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.ValidateTaxpayerTINEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubmitDocumentsEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.SubmitDocumentsEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.SubmitDocumentsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDocumentEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.CancelDocumentEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.CancelDocumentEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RejectDocumentEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.RejectDocumentEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.RejectDocumentEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetRecentDocumentsEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetRecentDocumentsEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetRecentDocumentsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetSubmissionEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetSubmissionEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetSubmissionEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetDocumentEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetDocumentEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentDetailsEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.GetDocumentDetailsEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.GetDocumentDetailsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SearchDocumentsEndpoint() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.SearchDocumentsEndpointColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.SearchDocumentsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUseForEInvoiceProcess() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.IsUseForEInvoiceProcessColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IsUseForEInvoiceProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerSoftCertFileAttachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileAttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxpayerSoftCertFileAttachment' in table 'AcEInvoiceStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileAttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerSoftCertFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxpayerSoftCertFileName' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerSoftCertFilePassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFilePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxpayerSoftCertFilePassword' in table 'AcEInvoiceStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFilePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediarySoftCertFileAttachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFileAttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediarySoftCertFileAttachment' in table 'AcEInvoiceStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFileAttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediarySoftCertFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediarySoftCertFileName' in table 'AcEInvoiceStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediarySoftCertFilePassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFilePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediarySoftCertFilePassword' in table 'AcEInvoiceStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFilePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediaryClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediaryClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediaryClientID' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediaryClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediaryClientSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediaryClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediaryClientSecret' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediaryClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediaryIsConfigured() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediaryIsConfiguredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediaryIsConfigured' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediaryIsConfiguredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediaryLastUpdateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediaryLastUpdateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediaryLastUpdateDate' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediaryLastUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediaryLastUpdateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.IntermediaryLastUpdateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntermediaryLastUpdateBy' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediaryLastUpdateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenLoginDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.AccessTokenLoginDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenLoginDateTime' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AccessTokenLoginDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenOnBehalfOf() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.AccessTokenOnBehalfOfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenOnBehalfOf' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AccessTokenOnBehalfOfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessToken() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.AccessTokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessToken' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AccessTokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenExpiresIn() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.AccessTokenExpiresInColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AccessTokenExpiresInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccessTokenExpiresDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.AccessTokenExpiresDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessTokenExpiresDateTime' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.AccessTokenExpiresDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientLoginMethod() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.ClientLoginMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.ClientLoginMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientSecretExpiryDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.ClientSecretExpiryDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.ClientSecretExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediarySoftCertEffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.IntermediarySoftCertEffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediarySoftCertEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntermediarySoftCertExpirationDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceStore.IntermediarySoftCertExpirationDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.IntermediarySoftCertExpirationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.TaxpayerClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxpayerClientID' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.TaxpayerClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerClientSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceStore.TaxpayerClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxpayerClientSecret' in table 'AcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceStore.TaxpayerClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxpayerSoftCertFileAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileAttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxpayerSoftCertFileAttachmentNull()
            Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileAttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxpayerSoftCertFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxpayerSoftCertFileNameNull()
            Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxpayerSoftCertFilePasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.TaxpayerSoftCertFilePasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxpayerSoftCertFilePasswordNull()
            Me(Me.tableAcEInvoiceStore.TaxpayerSoftCertFilePasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediarySoftCertFileAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediarySoftCertFileAttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediarySoftCertFileAttachmentNull()
            Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFileAttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediarySoftCertFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediarySoftCertFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediarySoftCertFileNameNull()
            Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediarySoftCertFilePasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediarySoftCertFilePasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediarySoftCertFilePasswordNull()
            Me(Me.tableAcEInvoiceStore.IntermediarySoftCertFilePasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediaryClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediaryClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediaryClientIDNull()
            Me(Me.tableAcEInvoiceStore.IntermediaryClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediaryClientSecretNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediaryClientSecretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediaryClientSecretNull()
            Me(Me.tableAcEInvoiceStore.IntermediaryClientSecretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediaryIsConfiguredNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediaryIsConfiguredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediaryIsConfiguredNull()
            Me(Me.tableAcEInvoiceStore.IntermediaryIsConfiguredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediaryLastUpdateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediaryLastUpdateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediaryLastUpdateDateNull()
            Me(Me.tableAcEInvoiceStore.IntermediaryLastUpdateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntermediaryLastUpdateByNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.IntermediaryLastUpdateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntermediaryLastUpdateByNull()
            Me(Me.tableAcEInvoiceStore.IntermediaryLastUpdateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenLoginDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.AccessTokenLoginDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenLoginDateTimeNull()
            Me(Me.tableAcEInvoiceStore.AccessTokenLoginDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenOnBehalfOfNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.AccessTokenOnBehalfOfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenOnBehalfOfNull()
            Me(Me.tableAcEInvoiceStore.AccessTokenOnBehalfOfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.AccessTokenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenNull()
            Me(Me.tableAcEInvoiceStore.AccessTokenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessTokenExpiresDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.AccessTokenExpiresDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessTokenExpiresDateTimeNull()
            Me(Me.tableAcEInvoiceStore.AccessTokenExpiresDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxpayerClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.TaxpayerClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxpayerClientIDNull()
            Me(Me.tableAcEInvoiceStore.TaxpayerClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxpayerClientSecretNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceStore.TaxpayerClientSecretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxpayerClientSecretNull()
            Me(Me.tableAcEInvoiceStore.TaxpayerClientSecretColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcEInvoiceStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcEInvoiceStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcEInvoiceStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcEInvoiceStoreRow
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

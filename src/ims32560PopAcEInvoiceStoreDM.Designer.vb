Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims32560PopAcEInvoiceStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims32560PopAcEInvoiceStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcEInvoiceStore As Acvw_popAcEInvoiceStoreDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcEInvoiceStore")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcEInvoiceStoreDataTable(ds.Tables("Acvw_popAcEInvoiceStore")))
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
    Public ReadOnly Property Acvw_popAcEInvoiceStore() As Acvw_popAcEInvoiceStoreDataTable
        Get
            Return Me.tableAcvw_popAcEInvoiceStore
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
        Dim cln As ims32560PopAcEInvoiceStoreDM = CType(MyBase.Clone,ims32560PopAcEInvoiceStoreDM)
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
            If (Not (ds.Tables("Acvw_popAcEInvoiceStore")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcEInvoiceStoreDataTable(ds.Tables("Acvw_popAcEInvoiceStore")))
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
        Me.tableAcvw_popAcEInvoiceStore = CType(MyBase.Tables("Acvw_popAcEInvoiceStore"),Acvw_popAcEInvoiceStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcEInvoiceStore) Is Nothing) Then
                Me.tableAcvw_popAcEInvoiceStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims32560PopAcEInvoiceStoreDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcEInvoiceStore = New Acvw_popAcEInvoiceStoreDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcEInvoiceStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcEInvoiceStore() As Boolean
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
        Dim ds As ims32560PopAcEInvoiceStoreDM = New ims32560PopAcEInvoiceStoreDM()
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
    Public Delegate Sub Acvw_popAcEInvoiceStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcEInvoiceStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popAcEInvoiceStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcEInvoiceStoreRow)
        
        Private columnAcEInvoiceStoreID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientSecret As Global.System.Data.DataColumn
        
        Private columnClientLoginOption As Global.System.Data.DataColumn
        
        Private columnEInvoiceVersion As Global.System.Data.DataColumn
        
        Private columnAPIBaseUrl As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcEInvoiceStore"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcEInvoiceStoreRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcEInvoiceStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcEInvoiceStoreRowChanging As Acvw_popAcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcEInvoiceStoreRowChanged As Acvw_popAcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcEInvoiceStoreRowDeleting As Acvw_popAcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcEInvoiceStoreRowDeleted As Acvw_popAcEInvoiceStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcEInvoiceStoreRow(ByVal row As Acvw_popAcEInvoiceStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcEInvoiceStoreRow( _
                    ByVal AcEInvoiceStoreID As String,  _
                    ByVal AcEInvoiceStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsActive As String,  _
                    ByVal ClientID As String,  _
                    ByVal ClientSecret As String,  _
                    ByVal ClientLoginOption As String,  _
                    ByVal EInvoiceVersion As String,  _
                    ByVal APIBaseUrl As String,  _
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
                    ByVal EffectiveDate As Date) As Acvw_popAcEInvoiceStoreRow
            Dim rowAcvw_popAcEInvoiceStoreRow As Acvw_popAcEInvoiceStoreRow = CType(Me.NewRow,Acvw_popAcEInvoiceStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceStoreID, AcEInvoiceStoreDesc, AcCompanyID, IsActive, ClientID, ClientSecret, ClientLoginOption, EInvoiceVersion, APIBaseUrl, LoginAsTaxPayerSystemEndpoint, LoginAsIntermediarySystemEndpoint, GetAllDocumentTypesEndpoint, GetDocumentTypeEndpoint, GetDocumentTypeVersionEndpoint, GetNotificationsEndpoint, ValidateTaxpayerTINEndpoint, SubmitDocumentsEndpoint, CancelDocumentEndpoint, RejectDocumentEndpoint, GetRecentDocumentsEndpoint, GetSubmissionEndpoint, GetDocumentEndpoint, GetDocumentDetailsEndpoint, SearchDocumentsEndpoint, IsUseForEInvoiceProcess, EffectiveDate}
            rowAcvw_popAcEInvoiceStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcEInvoiceStoreRow)
            Return rowAcvw_popAcEInvoiceStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceStoreID(ByVal AcEInvoiceStoreID As String) As Acvw_popAcEInvoiceStoreRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceStoreID}),Acvw_popAcEInvoiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcEInvoiceStoreDataTable = CType(MyBase.Clone,Acvw_popAcEInvoiceStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcEInvoiceStoreDataTable()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceStoreID}, true))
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
            Me.columnIsActive.DefaultValue = CType("Y",String)
            Me.columnIsActive.MaxLength = 1
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.Caption = "Client ID"
            Me.columnClientID.MaxLength = 100
            Me.columnClientSecret.AllowDBNull = false
            Me.columnClientSecret.Caption = "Client Secret (Encrypted)"
            Me.columnClientLoginOption.Caption = "Client Login Option (TPS/IS)"
            Me.columnEInvoiceVersion.Caption = "E-Invoice Version"
            Me.columnEInvoiceVersion.MaxLength = 5
            Me.columnAPIBaseUrl.Caption = "API Base Url"
            Me.columnLoginAsTaxPayerSystemEndpoint.Caption = "Login As Tax Payer System Endpoint"
            Me.columnLoginAsIntermediarySystemEndpoint.Caption = "Login As Intermediary System Endpoint"
            Me.columnGetAllDocumentTypesEndpoint.Caption = "Get All Document Types Endpoint"
            Me.columnGetDocumentTypeEndpoint.Caption = "Get Document Type Endpoint"
            Me.columnGetDocumentTypeVersionEndpoint.Caption = "Get Document Type Version Endpoint"
            Me.columnGetNotificationsEndpoint.Caption = "Get Notifications Endpoint"
            Me.columnValidateTaxpayerTINEndpoint.Caption = "Validate Taxpayer TIN Endpoint"
            Me.columnSubmitDocumentsEndpoint.Caption = "Submit Documents Endpoint"
            Me.columnCancelDocumentEndpoint.Caption = "Cancel Document Endpoint"
            Me.columnRejectDocumentEndpoint.Caption = "Reject Document Endpoint"
            Me.columnGetRecentDocumentsEndpoint.Caption = "Get Recent Documents Endpoint"
            Me.columnGetSubmissionEndpoint.Caption = "Get Submission Endpoint"
            Me.columnGetDocumentEndpoint.Caption = "Get Document Endpoint"
            Me.columnGetDocumentDetailsEndpoint.Caption = "Get Document Details Endpoint"
            Me.columnSearchDocumentsEndpoint.Caption = "Search Documents Endpoint"
            Me.columnIsUseForEInvoiceProcess.Caption = "Is Use For EInvoice Process"
            Me.columnEffectiveDate.Caption = "Effective Date"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcEInvoiceStoreRow() As Acvw_popAcEInvoiceStoreRow
            Return CType(Me.NewRow,Acvw_popAcEInvoiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcEInvoiceStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcEInvoiceStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Acvw_popAcEInvoiceStoreRowChanged(Me, New Acvw_popAcEInvoiceStoreRowChangeEvent(CType(e.Row,Acvw_popAcEInvoiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Acvw_popAcEInvoiceStoreRowChanging(Me, New Acvw_popAcEInvoiceStoreRowChangeEvent(CType(e.Row,Acvw_popAcEInvoiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Acvw_popAcEInvoiceStoreRowDeleted(Me, New Acvw_popAcEInvoiceStoreRowChangeEvent(CType(e.Row,Acvw_popAcEInvoiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Acvw_popAcEInvoiceStoreRowDeleting(Me, New Acvw_popAcEInvoiceStoreRowChangeEvent(CType(e.Row,Acvw_popAcEInvoiceStoreRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcEInvoiceStoreRow(ByVal row As Acvw_popAcEInvoiceStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims32560PopAcEInvoiceStoreDM = New ims32560PopAcEInvoiceStoreDM()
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
            attribute2.FixedValue = "Acvw_popAcEInvoiceStoreDataTable"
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
    Partial Public Class Acvw_popAcEInvoiceStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcEInvoiceStore As Acvw_popAcEInvoiceStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcEInvoiceStore = CType(Me.Table,Acvw_popAcEInvoiceStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceStoreID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.AcEInvoiceStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.AcEInvoiceStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.AcEInvoiceStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.AcEInvoiceStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientSecret() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.ClientSecretColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.ClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientLoginOption() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.ClientLoginOptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientLoginOption' in table 'Acvw_popAcEInvoiceStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.ClientLoginOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'Acvw_popAcEInvoiceStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APIBaseUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.APIBaseUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APIBaseUrl' in table 'Acvw_popAcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.APIBaseUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginAsTaxPayerSystemEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.LoginAsTaxPayerSystemEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginAsTaxPayerSystemEndpoint' in table 'Acvw_popAcEInvoiceS"& _ 
                            "tore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.LoginAsTaxPayerSystemEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginAsIntermediarySystemEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.LoginAsIntermediarySystemEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginAsIntermediarySystemEndpoint' in table 'Acvw_popAcEInv"& _ 
                            "oiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.LoginAsIntermediarySystemEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetAllDocumentTypesEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetAllDocumentTypesEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetAllDocumentTypesEndpoint' in table 'Acvw_popAcEInvoiceStor"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetAllDocumentTypesEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentTypeEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetDocumentTypeEndpoint' in table 'Acvw_popAcEInvoiceStore' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentTypeVersionEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeVersionEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetDocumentTypeVersionEndpoint' in table 'Acvw_popAcEInvoice"& _ 
                            "Store' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeVersionEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetNotificationsEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetNotificationsEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetNotificationsEndpoint' in table 'Acvw_popAcEInvoiceStore"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetNotificationsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidateTaxpayerTINEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.ValidateTaxpayerTINEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidateTaxpayerTINEndpoint' in table 'Acvw_popAcEInvoiceStor"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.ValidateTaxpayerTINEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubmitDocumentsEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.SubmitDocumentsEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmitDocumentsEndpoint' in table 'Acvw_popAcEInvoiceStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.SubmitDocumentsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDocumentEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.CancelDocumentEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancelDocumentEndpoint' in table 'Acvw_popAcEInvoiceStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.CancelDocumentEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RejectDocumentEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.RejectDocumentEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RejectDocumentEndpoint' in table 'Acvw_popAcEInvoiceStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.RejectDocumentEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetRecentDocumentsEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetRecentDocumentsEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetRecentDocumentsEndpoint' in table 'Acvw_popAcEInvoiceStore"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetRecentDocumentsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetSubmissionEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetSubmissionEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetSubmissionEndpoint' in table 'Acvw_popAcEInvoiceStore' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetSubmissionEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetDocumentEndpoint' in table 'Acvw_popAcEInvoiceStore' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetDocumentDetailsEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentDetailsEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GetDocumentDetailsEndpoint' in table 'Acvw_popAcEInvoiceStore"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentDetailsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SearchDocumentsEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.SearchDocumentsEndpointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SearchDocumentsEndpoint' in table 'Acvw_popAcEInvoiceStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.SearchDocumentsEndpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUseForEInvoiceProcess() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.IsUseForEInvoiceProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUseForEInvoiceProcess' in table 'Acvw_popAcEInvoiceStore' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.IsUseForEInvoiceProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcEInvoiceStore.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'Acvw_popAcEInvoiceStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcEInvoiceStore.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClientLoginOptionNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.ClientLoginOptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClientLoginOptionNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.ClientLoginOptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceVersionNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.EInvoiceVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceVersionNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.EInvoiceVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPIBaseUrlNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.APIBaseUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPIBaseUrlNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.APIBaseUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginAsTaxPayerSystemEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.LoginAsTaxPayerSystemEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginAsTaxPayerSystemEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.LoginAsTaxPayerSystemEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginAsIntermediarySystemEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.LoginAsIntermediarySystemEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginAsIntermediarySystemEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.LoginAsIntermediarySystemEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetAllDocumentTypesEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetAllDocumentTypesEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetAllDocumentTypesEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetAllDocumentTypesEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetDocumentTypeEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetDocumentTypeEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetDocumentTypeVersionEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeVersionEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetDocumentTypeVersionEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentTypeVersionEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetNotificationsEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetNotificationsEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetNotificationsEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetNotificationsEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValidateTaxpayerTINEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.ValidateTaxpayerTINEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValidateTaxpayerTINEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.ValidateTaxpayerTINEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubmitDocumentsEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.SubmitDocumentsEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubmitDocumentsEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.SubmitDocumentsEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCancelDocumentEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.CancelDocumentEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCancelDocumentEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.CancelDocumentEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRejectDocumentEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.RejectDocumentEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRejectDocumentEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.RejectDocumentEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetRecentDocumentsEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetRecentDocumentsEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetRecentDocumentsEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetRecentDocumentsEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetSubmissionEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetSubmissionEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetSubmissionEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetSubmissionEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetDocumentEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetDocumentEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetDocumentEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGetDocumentDetailsEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.GetDocumentDetailsEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGetDocumentDetailsEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.GetDocumentDetailsEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSearchDocumentsEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.SearchDocumentsEndpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSearchDocumentsEndpointNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.SearchDocumentsEndpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsUseForEInvoiceProcessNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.IsUseForEInvoiceProcessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsUseForEInvoiceProcessNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.IsUseForEInvoiceProcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcEInvoiceStore.EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEffectiveDateNull()
            Me(Me.tableAcvw_popAcEInvoiceStore.EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcEInvoiceStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcEInvoiceStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcEInvoiceStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcEInvoiceStoreRow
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

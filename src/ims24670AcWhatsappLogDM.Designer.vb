Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims24670AcWhatsappLogDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims24670AcWhatsappLogDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcWhatsAppLog As AcWhatsAppLogDataTable
    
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
            If (Not (ds.Tables("AcWhatsAppLog")) Is Nothing) Then
                MyBase.Tables.Add(New AcWhatsAppLogDataTable(ds.Tables("AcWhatsAppLog")))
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
    Public ReadOnly Property AcWhatsAppLog() As AcWhatsAppLogDataTable
        Get
            Return Me.tableAcWhatsAppLog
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
        Dim cln As ims24670AcWhatsappLogDM = CType(MyBase.Clone,ims24670AcWhatsappLogDM)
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
            If (Not (ds.Tables("AcWhatsAppLog")) Is Nothing) Then
                MyBase.Tables.Add(New AcWhatsAppLogDataTable(ds.Tables("AcWhatsAppLog")))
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
        Me.tableAcWhatsAppLog = CType(MyBase.Tables("AcWhatsAppLog"),AcWhatsAppLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcWhatsAppLog) Is Nothing) Then
                Me.tableAcWhatsAppLog.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims24670AcWhatsappLogDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcWhatsAppLog = New AcWhatsAppLogDataTable()
        MyBase.Tables.Add(Me.tableAcWhatsAppLog)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcWhatsAppLog() As Boolean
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
        Dim ds As ims24670AcWhatsappLogDM = New ims24670AcWhatsappLogDM()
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
    Public Delegate Sub AcWhatsAppLogRowChangeEventHandler(ByVal sender As Object, ByVal e As AcWhatsAppLogRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcWhatsAppLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWhatsAppLogRow)
        
        Private columnAcWhatsAppLogID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcUserID As Global.System.Data.DataColumn
        
        Private columnAcObjectID As Global.System.Data.DataColumn
        
        Private columnAcReportFormatID As Global.System.Data.DataColumn
        
        Private columnRecipientContactNumber As Global.System.Data.DataColumn
        
        Private columnWhatsAppBodyMessage As Global.System.Data.DataColumn
        
        Private columnAttachmentFile As Global.System.Data.DataColumn
        
        Private columnAttachmentFileName As Global.System.Data.DataColumn
        
        Private columnIsDocumentWhatsApp As Global.System.Data.DataColumn
        
        Private columnSourceDocument As Global.System.Data.DataColumn
        
        Private columnSourceDocumentType As Global.System.Data.DataColumn
        
        Private columnSourceDocumentCardID As Global.System.Data.DataColumn
        
        Private columnSourceDocumentCardName As Global.System.Data.DataColumn
        
        Private columnSourceDocumentDate As Global.System.Data.DataColumn
        
        Private columnSourceDocumentNumber As Global.System.Data.DataColumn
        
        Private columnSourceDocumentRefNum As Global.System.Data.DataColumn
        
        Private columnAcCusStatementWhatsAppGroupMID As Global.System.Data.DataColumn
        
        Private columnAcCusStatementWhatsAppGroupMDesc As Global.System.Data.DataColumn
        
        Private columnResponseMsg As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnReportTitle As Global.System.Data.DataColumn
        
        Private columnAcWhatsAppLogDesc As Global.System.Data.DataColumn
        
        Private columnFileIsPasswordProtected As Global.System.Data.DataColumn
        
        Private columnFilePassword As Global.System.Data.DataColumn
        
        Private columnWhatsAppProcessStatus As Global.System.Data.DataColumn
        
        Private columnWhatsAppProcessBy As Global.System.Data.DataColumn
        
        Private columnWhatsAppProcessMethod As Global.System.Data.DataColumn
        
        Private columnWhatsAppProcessDate As Global.System.Data.DataColumn
        
        Private columnWhatsAppProcessDateTime As Global.System.Data.DataColumn
        
        Private columnWhatsAppSendStartDate As Global.System.Data.DataColumn
        
        Private columnWhatsAppSendEndDate As Global.System.Data.DataColumn
        
        Private columnWhatsAppProcessLog As Global.System.Data.DataColumn
        
        Private columnWhatsAppMessageFile As Global.System.Data.DataColumn
        
        Private columnWhatsAppRetrySendCount As Global.System.Data.DataColumn
        
        Private columnIsWhatsAppScheduled As Global.System.Data.DataColumn
        
        Private columnAcWhatsAppBatchID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnWhatsAppToSendOnScheduledDate As Global.System.Data.DataColumn
        
        Private columnWhatsAppToSendOnScheduledDateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcWhatsAppLog"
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
        Public ReadOnly Property AcWhatsAppLogIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWhatsAppLogID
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
        Public ReadOnly Property AcUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcObjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcObjectID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcReportFormatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcReportFormatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecipientContactNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipientContactNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppBodyMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppBodyMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttachmentFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachmentFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttachmentFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachmentFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDocumentWhatsAppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDocumentWhatsApp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocument
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocumentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentCardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocumentCardID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentCardNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocumentCardName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocumentNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceDocumentRefNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocumentRefNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusStatementWhatsAppGroupMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusStatementWhatsAppGroupMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusStatementWhatsAppGroupMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusStatementWhatsAppGroupMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResponseMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponseMsg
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
        Public ReadOnly Property ReportTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWhatsAppLogDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWhatsAppLogDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileIsPasswordProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileIsPasswordProtected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FilePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppProcessStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppProcessStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppProcessByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppProcessBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppProcessMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppProcessMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppProcessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppProcessDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppProcessDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppSendStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppSendStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppSendEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppSendEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppProcessLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppProcessLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppMessageFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppMessageFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppRetrySendCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppRetrySendCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsWhatsAppScheduledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsWhatsAppScheduled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWhatsAppBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWhatsAppBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppToSendOnScheduledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppToSendOnScheduledDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppToSendOnScheduledDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppToSendOnScheduledDateTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcWhatsAppLogRow
            Get
                Return CType(Me.Rows(index),AcWhatsAppLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppLogRowChanging As AcWhatsAppLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppLogRowChanged As AcWhatsAppLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppLogRowDeleting As AcWhatsAppLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppLogRowDeleted As AcWhatsAppLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcWhatsAppLogRow(ByVal row As AcWhatsAppLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcWhatsAppLogRow( _
                    ByVal AcWhatsAppLogID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcUserID As String,  _
                    ByVal AcObjectID As String,  _
                    ByVal AcReportFormatID As String,  _
                    ByVal RecipientContactNumber As String,  _
                    ByVal WhatsAppBodyMessage As String,  _
                    ByVal AttachmentFile() As Byte,  _
                    ByVal AttachmentFileName As String,  _
                    ByVal IsDocumentWhatsApp As String,  _
                    ByVal SourceDocument As String,  _
                    ByVal SourceDocumentType As String,  _
                    ByVal SourceDocumentCardID As String,  _
                    ByVal SourceDocumentCardName As String,  _
                    ByVal SourceDocumentDate As Date,  _
                    ByVal SourceDocumentNumber As String,  _
                    ByVal SourceDocumentRefNum As String,  _
                    ByVal AcCusStatementWhatsAppGroupMID As String,  _
                    ByVal AcCusStatementWhatsAppGroupMDesc As String,  _
                    ByVal ResponseMsg As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal ReportTitle As String,  _
                    ByVal AcWhatsAppLogDesc As String,  _
                    ByVal FileIsPasswordProtected As String,  _
                    ByVal FilePassword As String,  _
                    ByVal WhatsAppProcessStatus As String,  _
                    ByVal WhatsAppProcessBy As String,  _
                    ByVal WhatsAppProcessMethod As String,  _
                    ByVal WhatsAppProcessDate As Date,  _
                    ByVal WhatsAppProcessDateTime As Date,  _
                    ByVal WhatsAppSendStartDate As Date,  _
                    ByVal WhatsAppSendEndDate As Date,  _
                    ByVal WhatsAppProcessLog As String,  _
                    ByVal WhatsAppMessageFile() As Byte,  _
                    ByVal WhatsAppRetrySendCount As Integer,  _
                    ByVal IsWhatsAppScheduled As String,  _
                    ByVal AcWhatsAppBatchID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal WhatsAppToSendOnScheduledDate As Date,  _
                    ByVal WhatsAppToSendOnScheduledDateTime As Date) As AcWhatsAppLogRow
            Dim rowAcWhatsAppLogRow As AcWhatsAppLogRow = CType(Me.NewRow,AcWhatsAppLogRow)
            Dim columnValuesArray() As Object = New Object() {AcWhatsAppLogID, AcCompanyID, AcUserID, AcObjectID, AcReportFormatID, RecipientContactNumber, WhatsAppBodyMessage, AttachmentFile, AttachmentFileName, IsDocumentWhatsApp, SourceDocument, SourceDocumentType, SourceDocumentCardID, SourceDocumentCardName, SourceDocumentDate, SourceDocumentNumber, SourceDocumentRefNum, AcCusStatementWhatsAppGroupMID, AcCusStatementWhatsAppGroupMDesc, ResponseMsg, CreateBy, CreateDate, EditBy, EditDate, Stamp, ReportTitle, AcWhatsAppLogDesc, FileIsPasswordProtected, FilePassword, WhatsAppProcessStatus, WhatsAppProcessBy, WhatsAppProcessMethod, WhatsAppProcessDate, WhatsAppProcessDateTime, WhatsAppSendStartDate, WhatsAppSendEndDate, WhatsAppProcessLog, WhatsAppMessageFile, WhatsAppRetrySendCount, IsWhatsAppScheduled, AcWhatsAppBatchID, ItemNo, WhatsAppToSendOnScheduledDate, WhatsAppToSendOnScheduledDateTime}
            rowAcWhatsAppLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWhatsAppLogRow)
            Return rowAcWhatsAppLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcWhatsAppLogID(ByVal AcWhatsAppLogID As String) As AcWhatsAppLogRow
            Return CType(Me.Rows.Find(New Object() {AcWhatsAppLogID}),AcWhatsAppLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWhatsAppLogDataTable = CType(MyBase.Clone,AcWhatsAppLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWhatsAppLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWhatsAppLogID = MyBase.Columns("AcWhatsAppLogID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcUserID = MyBase.Columns("AcUserID")
            Me.columnAcObjectID = MyBase.Columns("AcObjectID")
            Me.columnAcReportFormatID = MyBase.Columns("AcReportFormatID")
            Me.columnRecipientContactNumber = MyBase.Columns("RecipientContactNumber")
            Me.columnWhatsAppBodyMessage = MyBase.Columns("WhatsAppBodyMessage")
            Me.columnAttachmentFile = MyBase.Columns("AttachmentFile")
            Me.columnAttachmentFileName = MyBase.Columns("AttachmentFileName")
            Me.columnIsDocumentWhatsApp = MyBase.Columns("IsDocumentWhatsApp")
            Me.columnSourceDocument = MyBase.Columns("SourceDocument")
            Me.columnSourceDocumentType = MyBase.Columns("SourceDocumentType")
            Me.columnSourceDocumentCardID = MyBase.Columns("SourceDocumentCardID")
            Me.columnSourceDocumentCardName = MyBase.Columns("SourceDocumentCardName")
            Me.columnSourceDocumentDate = MyBase.Columns("SourceDocumentDate")
            Me.columnSourceDocumentNumber = MyBase.Columns("SourceDocumentNumber")
            Me.columnSourceDocumentRefNum = MyBase.Columns("SourceDocumentRefNum")
            Me.columnAcCusStatementWhatsAppGroupMID = MyBase.Columns("AcCusStatementWhatsAppGroupMID")
            Me.columnAcCusStatementWhatsAppGroupMDesc = MyBase.Columns("AcCusStatementWhatsAppGroupMDesc")
            Me.columnResponseMsg = MyBase.Columns("ResponseMsg")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnReportTitle = MyBase.Columns("ReportTitle")
            Me.columnAcWhatsAppLogDesc = MyBase.Columns("AcWhatsAppLogDesc")
            Me.columnFileIsPasswordProtected = MyBase.Columns("FileIsPasswordProtected")
            Me.columnFilePassword = MyBase.Columns("FilePassword")
            Me.columnWhatsAppProcessStatus = MyBase.Columns("WhatsAppProcessStatus")
            Me.columnWhatsAppProcessBy = MyBase.Columns("WhatsAppProcessBy")
            Me.columnWhatsAppProcessMethod = MyBase.Columns("WhatsAppProcessMethod")
            Me.columnWhatsAppProcessDate = MyBase.Columns("WhatsAppProcessDate")
            Me.columnWhatsAppProcessDateTime = MyBase.Columns("WhatsAppProcessDateTime")
            Me.columnWhatsAppSendStartDate = MyBase.Columns("WhatsAppSendStartDate")
            Me.columnWhatsAppSendEndDate = MyBase.Columns("WhatsAppSendEndDate")
            Me.columnWhatsAppProcessLog = MyBase.Columns("WhatsAppProcessLog")
            Me.columnWhatsAppMessageFile = MyBase.Columns("WhatsAppMessageFile")
            Me.columnWhatsAppRetrySendCount = MyBase.Columns("WhatsAppRetrySendCount")
            Me.columnIsWhatsAppScheduled = MyBase.Columns("IsWhatsAppScheduled")
            Me.columnAcWhatsAppBatchID = MyBase.Columns("AcWhatsAppBatchID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnWhatsAppToSendOnScheduledDate = MyBase.Columns("WhatsAppToSendOnScheduledDate")
            Me.columnWhatsAppToSendOnScheduledDateTime = MyBase.Columns("WhatsAppToSendOnScheduledDateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcWhatsAppLogID = New Global.System.Data.DataColumn("AcWhatsAppLogID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppLogID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcUserID = New Global.System.Data.DataColumn("AcUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserID)
            Me.columnAcObjectID = New Global.System.Data.DataColumn("AcObjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcObjectID)
            Me.columnAcReportFormatID = New Global.System.Data.DataColumn("AcReportFormatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcReportFormatID)
            Me.columnRecipientContactNumber = New Global.System.Data.DataColumn("RecipientContactNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipientContactNumber)
            Me.columnWhatsAppBodyMessage = New Global.System.Data.DataColumn("WhatsAppBodyMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppBodyMessage)
            Me.columnAttachmentFile = New Global.System.Data.DataColumn("AttachmentFile", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentFile)
            Me.columnAttachmentFileName = New Global.System.Data.DataColumn("AttachmentFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentFileName)
            Me.columnIsDocumentWhatsApp = New Global.System.Data.DataColumn("IsDocumentWhatsApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDocumentWhatsApp)
            Me.columnSourceDocument = New Global.System.Data.DataColumn("SourceDocument", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocument)
            Me.columnSourceDocumentType = New Global.System.Data.DataColumn("SourceDocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentType)
            Me.columnSourceDocumentCardID = New Global.System.Data.DataColumn("SourceDocumentCardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentCardID)
            Me.columnSourceDocumentCardName = New Global.System.Data.DataColumn("SourceDocumentCardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentCardName)
            Me.columnSourceDocumentDate = New Global.System.Data.DataColumn("SourceDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentDate)
            Me.columnSourceDocumentNumber = New Global.System.Data.DataColumn("SourceDocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentNumber)
            Me.columnSourceDocumentRefNum = New Global.System.Data.DataColumn("SourceDocumentRefNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentRefNum)
            Me.columnAcCusStatementWhatsAppGroupMID = New Global.System.Data.DataColumn("AcCusStatementWhatsAppGroupMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusStatementWhatsAppGroupMID)
            Me.columnAcCusStatementWhatsAppGroupMDesc = New Global.System.Data.DataColumn("AcCusStatementWhatsAppGroupMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusStatementWhatsAppGroupMDesc)
            Me.columnResponseMsg = New Global.System.Data.DataColumn("ResponseMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponseMsg)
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
            Me.columnReportTitle = New Global.System.Data.DataColumn("ReportTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportTitle)
            Me.columnAcWhatsAppLogDesc = New Global.System.Data.DataColumn("AcWhatsAppLogDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppLogDesc)
            Me.columnFileIsPasswordProtected = New Global.System.Data.DataColumn("FileIsPasswordProtected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileIsPasswordProtected)
            Me.columnFilePassword = New Global.System.Data.DataColumn("FilePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilePassword)
            Me.columnWhatsAppProcessStatus = New Global.System.Data.DataColumn("WhatsAppProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessStatus)
            Me.columnWhatsAppProcessBy = New Global.System.Data.DataColumn("WhatsAppProcessBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessBy)
            Me.columnWhatsAppProcessMethod = New Global.System.Data.DataColumn("WhatsAppProcessMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessMethod)
            Me.columnWhatsAppProcessDate = New Global.System.Data.DataColumn("WhatsAppProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessDate)
            Me.columnWhatsAppProcessDateTime = New Global.System.Data.DataColumn("WhatsAppProcessDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessDateTime)
            Me.columnWhatsAppSendStartDate = New Global.System.Data.DataColumn("WhatsAppSendStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppSendStartDate)
            Me.columnWhatsAppSendEndDate = New Global.System.Data.DataColumn("WhatsAppSendEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppSendEndDate)
            Me.columnWhatsAppProcessLog = New Global.System.Data.DataColumn("WhatsAppProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessLog)
            Me.columnWhatsAppMessageFile = New Global.System.Data.DataColumn("WhatsAppMessageFile", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppMessageFile)
            Me.columnWhatsAppRetrySendCount = New Global.System.Data.DataColumn("WhatsAppRetrySendCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppRetrySendCount)
            Me.columnIsWhatsAppScheduled = New Global.System.Data.DataColumn("IsWhatsAppScheduled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWhatsAppScheduled)
            Me.columnAcWhatsAppBatchID = New Global.System.Data.DataColumn("AcWhatsAppBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppBatchID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnWhatsAppToSendOnScheduledDate = New Global.System.Data.DataColumn("WhatsAppToSendOnScheduledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppToSendOnScheduledDate)
            Me.columnWhatsAppToSendOnScheduledDateTime = New Global.System.Data.DataColumn("WhatsAppToSendOnScheduledDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppToSendOnScheduledDateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcWhatsAppLogID}, true))
            Me.columnAcWhatsAppLogID.AllowDBNull = false
            Me.columnAcWhatsAppLogID.Unique = true
            Me.columnAcWhatsAppLogID.Caption = "Record ID"
            Me.columnAcWhatsAppLogID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcUserID.AllowDBNull = false
            Me.columnAcUserID.Caption = "User ID"
            Me.columnAcUserID.MaxLength = 20
            Me.columnAcObjectID.AllowDBNull = false
            Me.columnAcObjectID.Caption = "Object ID"
            Me.columnAcObjectID.MaxLength = 50
            Me.columnAcReportFormatID.AllowDBNull = false
            Me.columnAcReportFormatID.Caption = "Report Format ID"
            Me.columnAcReportFormatID.MaxLength = 40
            Me.columnRecipientContactNumber.AllowDBNull = false
            Me.columnRecipientContactNumber.Caption = "Whatsapp Number"
            Me.columnWhatsAppBodyMessage.AllowDBNull = false
            Me.columnWhatsAppBodyMessage.Caption = "WhatsApp Body Message"
            Me.columnWhatsAppBodyMessage.MaxLength = 2147483647
            Me.columnAttachmentFile.Caption = "Attachment File"
            Me.columnAttachmentFileName.Caption = "Attachment File Name"
            Me.columnAttachmentFileName.MaxLength = 100
            Me.columnIsDocumentWhatsApp.AllowDBNull = false
            Me.columnIsDocumentWhatsApp.Caption = "Is Document WhatsApp"
            Me.columnIsDocumentWhatsApp.MaxLength = 1
            Me.columnSourceDocument.Caption = "Document Source"
            Me.columnSourceDocument.MaxLength = 2
            Me.columnSourceDocumentType.Caption = "Document Type"
            Me.columnSourceDocumentType.MaxLength = 20
            Me.columnSourceDocumentCardID.Caption = "Document Card ID"
            Me.columnSourceDocumentCardID.MaxLength = 20
            Me.columnSourceDocumentCardName.Caption = "Document Card Name"
            Me.columnSourceDocumentCardName.MaxLength = 100
            Me.columnSourceDocumentDate.Caption = "Document Date"
            Me.columnSourceDocumentNumber.Caption = "Document Number"
            Me.columnSourceDocumentNumber.MaxLength = 20
            Me.columnSourceDocumentRefNum.Caption = "Document Ref. Number"
            Me.columnSourceDocumentRefNum.MaxLength = 20
            Me.columnAcCusStatementWhatsAppGroupMID.Caption = "Whatsapp Group ID"
            Me.columnAcCusStatementWhatsAppGroupMID.MaxLength = 40
            Me.columnAcCusStatementWhatsAppGroupMDesc.Caption = "Whatsapp Group Description"
            Me.columnAcCusStatementWhatsAppGroupMDesc.MaxLength = 100
            Me.columnResponseMsg.Caption = "Response Message"
            Me.columnResponseMsg.MaxLength = 2147483647
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnReportTitle.Caption = "Report Title"
            Me.columnReportTitle.MaxLength = 100
            Me.columnAcWhatsAppLogDesc.AllowDBNull = false
            Me.columnAcWhatsAppLogDesc.Caption = "Description"
            Me.columnAcWhatsAppLogDesc.MaxLength = 100
            Me.columnFileIsPasswordProtected.AllowDBNull = false
            Me.columnFileIsPasswordProtected.Caption = "Is Password Protected File"
            Me.columnFileIsPasswordProtected.MaxLength = 1
            Me.columnFilePassword.Caption = "File Password"
            Me.columnFilePassword.MaxLength = 40
            Me.columnWhatsAppProcessStatus.Caption = "WhatsApp Process Status"
            Me.columnWhatsAppProcessStatus.MaxLength = 20
            Me.columnWhatsAppProcessBy.Caption = "WhatsApp Process By"
            Me.columnWhatsAppProcessBy.MaxLength = 20
            Me.columnWhatsAppProcessMethod.AllowDBNull = false
            Me.columnWhatsAppProcessMethod.Caption = "WhatsApp Process Method"
            Me.columnWhatsAppProcessMethod.MaxLength = 10
            Me.columnWhatsAppProcessDate.Caption = "WhatsApp Process Date"
            Me.columnWhatsAppProcessDateTime.Caption = "WhatsApp Process DateTime"
            Me.columnWhatsAppSendStartDate.Caption = "WhatsApp Send Start Date"
            Me.columnWhatsAppSendEndDate.Caption = "WhatsApp Send End Date"
            Me.columnWhatsAppProcessLog.Caption = "WhatsApp Process Log"
            Me.columnWhatsAppProcessLog.MaxLength = 2147483647
            Me.columnWhatsAppMessageFile.Caption = "WhatsApp Message File"
            Me.columnWhatsAppRetrySendCount.AllowDBNull = false
            Me.columnWhatsAppRetrySendCount.Caption = "WhatsApp Retry Send Count"
            Me.columnIsWhatsAppScheduled.AllowDBNull = false
            Me.columnIsWhatsAppScheduled.Caption = "Is Scheduled WhatsApp"
            Me.columnIsWhatsAppScheduled.MaxLength = 1
            Me.columnAcWhatsAppBatchID.Caption = "WhatsApp Batch ID"
            Me.columnAcWhatsAppBatchID.MaxLength = 40
            Me.columnItemNo.Caption = "Item No"
            Me.columnWhatsAppToSendOnScheduledDate.Caption = "WhatsApp To Send On Scheduled Date"
            Me.columnWhatsAppToSendOnScheduledDateTime.Caption = "WhatsApp To Send On Scheduled DateTime"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcWhatsAppLogRow() As AcWhatsAppLogRow
            Return CType(Me.NewRow,AcWhatsAppLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWhatsAppLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWhatsAppLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcWhatsAppLogRowChanged(Me, New AcWhatsAppLogRowChangeEvent(CType(e.Row,AcWhatsAppLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcWhatsAppLogRowChanging(Me, New AcWhatsAppLogRowChangeEvent(CType(e.Row,AcWhatsAppLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcWhatsAppLogRowDeleted(Me, New AcWhatsAppLogRowChangeEvent(CType(e.Row,AcWhatsAppLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcWhatsAppLogRowDeleting(Me, New AcWhatsAppLogRowChangeEvent(CType(e.Row,AcWhatsAppLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcWhatsAppLogRow(ByVal row As AcWhatsAppLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24670AcWhatsappLogDM = New ims24670AcWhatsappLogDM()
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
            attribute2.FixedValue = "AcWhatsAppLogDataTable"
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
    Partial Public Class AcWhatsAppLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcWhatsAppLog As AcWhatsAppLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcWhatsAppLog = CType(Me.Table,AcWhatsAppLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWhatsAppLogID() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.AcWhatsAppLogIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcWhatsAppLogIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserID() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.AcUserIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcObjectID() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.AcObjectIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcObjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcReportFormatID() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.AcReportFormatIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcReportFormatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecipientContactNumber() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.RecipientContactNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.RecipientContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppBodyMessage() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppBodyMessageColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppBodyMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttachmentFile() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.AttachmentFileColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachmentFile' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AttachmentFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttachmentFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.AttachmentFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachmentFileName' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AttachmentFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDocumentWhatsApp() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.IsDocumentWhatsAppColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.IsDocumentWhatsAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocument() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocument' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocumentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocumentType' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocumentCardID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentCardIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocumentCardID' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentCardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocumentCardName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentCardNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocumentCardName' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentCardNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocumentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocumentDate' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocumentNumber' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceDocumentRefNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.SourceDocumentRefNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDocumentRefNum' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.SourceDocumentRefNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusStatementWhatsAppGroupMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusStatementWhatsAppGroupMID' in table 'AcWhatsAppLog' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusStatementWhatsAppGroupMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusStatementWhatsAppGroupMDesc' in table 'AcWhatsAppLog' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResponseMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.ResponseMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResponseMsg' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.ResponseMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.ReportTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportTitle' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.ReportTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWhatsAppLogDesc() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.AcWhatsAppLogDescColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcWhatsAppLogDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileIsPasswordProtected() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.FileIsPasswordProtectedColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.FileIsPasswordProtectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilePassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.FilePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilePassword' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.FilePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppProcessStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessStatus' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppProcessStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppProcessByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessBy' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppProcessByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessMethod() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppProcessMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppProcessMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppProcessDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessDate' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppProcessDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessDateTime' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppProcessDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppSendStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppSendStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppSendStartDate' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppSendStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppSendEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppSendEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppSendEndDate' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppSendEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessLog' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppMessageFile() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppMessageFileColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppMessageFile' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppMessageFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppRetrySendCount() As Integer
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppRetrySendCountColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppRetrySendCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsWhatsAppScheduled() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppLog.IsWhatsAppScheduledColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.IsWhatsAppScheduledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWhatsAppBatchID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.AcWhatsAppBatchIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcWhatsAppBatchID' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.AcWhatsAppBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.ItemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNo' in table 'AcWhatsAppLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppToSendOnScheduledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppToSendOnScheduledDate' in table 'AcWhatsAppLog' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppToSendOnScheduledDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppToSendOnScheduledDateTime' in table 'AcWhatsAppLog' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAttachmentFileNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.AttachmentFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAttachmentFileNull()
            Me(Me.tableAcWhatsAppLog.AttachmentFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAttachmentFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.AttachmentFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAttachmentFileNameNull()
            Me(Me.tableAcWhatsAppLog.AttachmentFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentTypeNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentCardIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentCardIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentCardIDNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentCardIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentCardNameNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentCardNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentCardNameNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentCardNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentDateNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentNumberNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceDocumentRefNumNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.SourceDocumentRefNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceDocumentRefNumNull()
            Me(Me.tableAcWhatsAppLog.SourceDocumentRefNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusStatementWhatsAppGroupMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusStatementWhatsAppGroupMIDNull()
            Me(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusStatementWhatsAppGroupMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusStatementWhatsAppGroupMDescNull()
            Me(Me.tableAcWhatsAppLog.AcCusStatementWhatsAppGroupMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsResponseMsgNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.ResponseMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetResponseMsgNull()
            Me(Me.tableAcWhatsAppLog.ResponseMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcWhatsAppLog.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcWhatsAppLog.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcWhatsAppLog.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcWhatsAppLog.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReportTitleNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.ReportTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReportTitleNull()
            Me(Me.tableAcWhatsAppLog.ReportTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilePasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.FilePasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilePasswordNull()
            Me(Me.tableAcWhatsAppLog.FilePasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppProcessStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessStatusNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppProcessStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessByNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppProcessByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessByNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppProcessByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppProcessDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessDateNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppProcessDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppProcessDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessDateTimeNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppProcessDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppSendStartDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppSendStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppSendStartDateNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppSendStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppSendEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppSendEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppSendEndDateNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppSendEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessLogNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppMessageFileNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppMessageFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppMessageFileNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppMessageFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWhatsAppBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.AcWhatsAppBatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWhatsAppBatchIDNull()
            Me(Me.tableAcWhatsAppLog.AcWhatsAppBatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemNoNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.ItemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemNoNull()
            Me(Me.tableAcWhatsAppLog.ItemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppToSendOnScheduledDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppToSendOnScheduledDateNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppToSendOnScheduledDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppToSendOnScheduledDateTimeNull()
            Me(Me.tableAcWhatsAppLog.WhatsAppToSendOnScheduledDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcWhatsAppLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcWhatsAppLogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcWhatsAppLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcWhatsAppLogRow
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

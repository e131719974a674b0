Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("ims23200AcRazerMerchantServiceDM"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class ims23200AcRazerMerchantServiceDM
    Inherits Global.System.Data.DataSet

    Private tableAcRazerMerchantService As AcRazerMerchantServiceDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcRazerMerchantService")) Is Nothing) Then
                MyBase.Tables.Add(New AcRazerMerchantServiceDataTable(ds.Tables("AcRazerMerchantService")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcRazerMerchantService() As AcRazerMerchantServiceDataTable
        Get
            Return Me.tableAcRazerMerchantService
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims23200AcRazerMerchantServiceDM = CType(MyBase.Clone, ims23200AcRazerMerchantServiceDM)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcRazerMerchantService")) Is Nothing) Then
                MyBase.Tables.Add(New AcRazerMerchantServiceDataTable(ds.Tables("AcRazerMerchantService")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcRazerMerchantService = CType(MyBase.Tables("AcRazerMerchantService"), AcRazerMerchantServiceDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcRazerMerchantService) Is Nothing) Then
                Me.tableAcRazerMerchantService.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims23200AcRazerMerchantServiceDM"
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcRazerMerchantService = New AcRazerMerchantServiceDataTable()
        MyBase.Tables.Add(Me.tableAcRazerMerchantService)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcRazerMerchantService() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims23200AcRazerMerchantServiceDM = New ims23200AcRazerMerchantServiceDM()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcRazerMerchantServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As AcRazerMerchantServiceRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class AcRazerMerchantServiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcRazerMerchantServiceRow)

        Private columnAcRazerMerchantServiceID As Global.System.Data.DataColumn

        Private columnRMSCategory As Global.System.Data.DataColumn

        Private columnRMSCountry As Global.System.Data.DataColumn

        Private columnRMSProductGroup As Global.System.Data.DataColumn

        Private columnRMSProductCode As Global.System.Data.DataColumn

        Private columnRMSProductName As Global.System.Data.DataColumn

        Private columnRMSItemPrice As Global.System.Data.DataColumn

        Private columnBillMinAmount As Global.System.Data.DataColumn

        Private columnBillMaxAmount As Global.System.Data.DataColumn

        Private columnBillReferenceNo1 As Global.System.Data.DataColumn

        Private columnBillReferenceNo2 As Global.System.Data.DataColumn

        Private columnBillReferenceNo3 As Global.System.Data.DataColumn

        Private columnBillReferenceNo4 As Global.System.Data.DataColumn

        Private columnBillPaymentMode As Global.System.Data.DataColumn

        Private columnBillAllowBarcodeScan As Global.System.Data.DataColumn

        Private columnIsActive As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        Private columnRMSProductGroupDisplayButtonImage As Global.System.Data.DataColumn

        Private columnDocumentRemark As Global.System.Data.DataColumn

        Private columnExtraRemark1 As Global.System.Data.DataColumn

        Private columnExtraRemark2 As Global.System.Data.DataColumn

        Private columnExtraRemark3 As Global.System.Data.DataColumn

        Private columnExtraRemark4 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcRazerMerchantService"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcRazerMerchantServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcRazerMerchantServiceID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSCategory
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSProductGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductGroup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSProductCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSItemPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSItemPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillMinAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillMinAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillMaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillMaxAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillReferenceNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillReferenceNo1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillReferenceNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillReferenceNo2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillReferenceNo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillReferenceNo3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillReferenceNo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillReferenceNo4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillPaymentModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillPaymentMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BillAllowBarcodeScanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAllowBarcodeScan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RMSProductGroupDisplayButtonImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductGroupDisplayButtonImage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcRazerMerchantServiceRow
            Get
                Return CType(Me.Rows(index), AcRazerMerchantServiceRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcRazerMerchantServiceRowChanging As AcRazerMerchantServiceRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcRazerMerchantServiceRowChanged As AcRazerMerchantServiceRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcRazerMerchantServiceRowDeleting As AcRazerMerchantServiceRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcRazerMerchantServiceRowDeleted As AcRazerMerchantServiceRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcRazerMerchantServiceRow(ByVal row As AcRazerMerchantServiceRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcRazerMerchantServiceRow(ByVal AcRazerMerchantServiceID As String, ByVal RMSCategory As String, ByVal RMSCountry As String, ByVal RMSProductGroup As String, ByVal RMSProductCode As String, ByVal RMSProductName As String, ByVal RMSItemPrice As Decimal, ByVal BillMinAmount As Decimal, ByVal BillMaxAmount As Decimal, ByVal BillReferenceNo1 As String, ByVal BillReferenceNo2 As String, ByVal BillReferenceNo3 As String, ByVal BillReferenceNo4 As String, ByVal BillPaymentMode As String, ByVal BillAllowBarcodeScan As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal RMSProductGroupDisplayButtonImage As Byte(), ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String) As AcRazerMerchantServiceRow
            Dim rowAcRazerMerchantServiceRow As AcRazerMerchantServiceRow = CType(Me.NewRow, AcRazerMerchantServiceRow)
            Dim columnValuesArray() As Object = New Object() {AcRazerMerchantServiceID, RMSCategory, RMSCountry, RMSProductGroup, RMSProductCode, RMSProductName, RMSItemPrice, BillMinAmount, BillMaxAmount, BillReferenceNo1, BillReferenceNo2, BillReferenceNo3, BillReferenceNo4, BillPaymentMode, BillAllowBarcodeScan, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, RMSProductGroupDisplayButtonImage, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4}
            rowAcRazerMerchantServiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcRazerMerchantServiceRow)
            Return rowAcRazerMerchantServiceRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcRazerMerchantServiceID(ByVal AcRazerMerchantServiceID As String) As AcRazerMerchantServiceRow
            Return CType(Me.Rows.Find(New Object() {AcRazerMerchantServiceID}), AcRazerMerchantServiceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcRazerMerchantServiceDataTable = CType(MyBase.Clone, AcRazerMerchantServiceDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcRazerMerchantServiceDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcRazerMerchantServiceID = MyBase.Columns("AcRazerMerchantServiceID")
            Me.columnRMSCategory = MyBase.Columns("RMSCategory")
            Me.columnRMSCountry = MyBase.Columns("RMSCountry")
            Me.columnRMSProductGroup = MyBase.Columns("RMSProductGroup")
            Me.columnRMSProductCode = MyBase.Columns("RMSProductCode")
            Me.columnRMSProductName = MyBase.Columns("RMSProductName")
            Me.columnRMSItemPrice = MyBase.Columns("RMSItemPrice")
            Me.columnBillMinAmount = MyBase.Columns("BillMinAmount")
            Me.columnBillMaxAmount = MyBase.Columns("BillMaxAmount")
            Me.columnBillReferenceNo1 = MyBase.Columns("BillReferenceNo1")
            Me.columnBillReferenceNo2 = MyBase.Columns("BillReferenceNo2")
            Me.columnBillReferenceNo3 = MyBase.Columns("BillReferenceNo3")
            Me.columnBillReferenceNo4 = MyBase.Columns("BillReferenceNo4")
            Me.columnBillPaymentMode = MyBase.Columns("BillPaymentMode")
            Me.columnBillAllowBarcodeScan = MyBase.Columns("BillAllowBarcodeScan")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnRMSProductGroupDisplayButtonImage = MyBase.Columns("RMSProductGroupDisplayButtonImage")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnAcRazerMerchantServiceID = New Global.System.Data.DataColumn("AcRazerMerchantServiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcRazerMerchantServiceID)
            Me.columnRMSCategory = New Global.System.Data.DataColumn("RMSCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSCategory)
            Me.columnRMSCountry = New Global.System.Data.DataColumn("RMSCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSCountry)
            Me.columnRMSProductGroup = New Global.System.Data.DataColumn("RMSProductGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductGroup)
            Me.columnRMSProductCode = New Global.System.Data.DataColumn("RMSProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductCode)
            Me.columnRMSProductName = New Global.System.Data.DataColumn("RMSProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductName)
            Me.columnRMSItemPrice = New Global.System.Data.DataColumn("RMSItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSItemPrice)
            Me.columnBillMinAmount = New Global.System.Data.DataColumn("BillMinAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillMinAmount)
            Me.columnBillMaxAmount = New Global.System.Data.DataColumn("BillMaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillMaxAmount)
            Me.columnBillReferenceNo1 = New Global.System.Data.DataColumn("BillReferenceNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo1)
            Me.columnBillReferenceNo2 = New Global.System.Data.DataColumn("BillReferenceNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo2)
            Me.columnBillReferenceNo3 = New Global.System.Data.DataColumn("BillReferenceNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo3)
            Me.columnBillReferenceNo4 = New Global.System.Data.DataColumn("BillReferenceNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillReferenceNo4)
            Me.columnBillPaymentMode = New Global.System.Data.DataColumn("BillPaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillPaymentMode)
            Me.columnBillAllowBarcodeScan = New Global.System.Data.DataColumn("BillAllowBarcodeScan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAllowBarcodeScan)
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
            Me.columnRMSProductGroupDisplayButtonImage = New Global.System.Data.DataColumn("RMSProductGroupDisplayButtonImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductGroupDisplayButtonImage)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcRazerMerchantService", New Global.System.Data.DataColumn() {Me.columnAcRazerMerchantServiceID}, True))
            Me.columnAcRazerMerchantServiceID.AllowDBNull = False
            Me.columnAcRazerMerchantServiceID.Unique = True
            Me.columnAcRazerMerchantServiceID.Caption = "Fiuu ID"
            Me.columnAcRazerMerchantServiceID.MaxLength = 20
            Me.columnRMSCategory.AllowDBNull = False
            Me.columnRMSCategory.Caption = "Category"
            Me.columnRMSCategory.MaxLength = 20
            Me.columnRMSCountry.AllowDBNull = False
            Me.columnRMSCountry.Caption = "Country"
            Me.columnRMSCountry.MaxLength = 100
            Me.columnRMSProductGroup.AllowDBNull = False
            Me.columnRMSProductGroup.Caption = "Product Group"
            Me.columnRMSProductGroup.MaxLength = 40
            Me.columnRMSProductCode.AllowDBNull = False
            Me.columnRMSProductCode.Caption = "Product Code"
            Me.columnRMSProductCode.MaxLength = 20
            Me.columnRMSProductName.AllowDBNull = False
            Me.columnRMSProductName.Caption = "Product Name"
            Me.columnRMSProductName.MaxLength = 100
            Me.columnRMSItemPrice.AllowDBNull = False
            Me.columnRMSItemPrice.Caption = "Item Price"
            Me.columnRMSItemPrice.DefaultValue = CType(0, Decimal)
            Me.columnBillMinAmount.AllowDBNull = False
            Me.columnBillMinAmount.Caption = "Bill Min Amount"
            Me.columnBillMinAmount.DefaultValue = CType(0, Decimal)
            Me.columnBillMaxAmount.AllowDBNull = False
            Me.columnBillMaxAmount.Caption = "Bill Max Amount"
            Me.columnBillReferenceNo1.AllowDBNull = False
            Me.columnBillReferenceNo1.Caption = "Bill Reference No 1"
            Me.columnBillReferenceNo1.MaxLength = 100
            Me.columnBillReferenceNo2.AllowDBNull = False
            Me.columnBillReferenceNo2.Caption = "Bill Reference No 2"
            Me.columnBillReferenceNo2.MaxLength = 100
            Me.columnBillReferenceNo3.AllowDBNull = False
            Me.columnBillReferenceNo3.Caption = "Bill Reference No 3"
            Me.columnBillReferenceNo3.MaxLength = 100
            Me.columnBillReferenceNo4.AllowDBNull = False
            Me.columnBillReferenceNo4.Caption = "Bill Reference No 4"
            Me.columnBillReferenceNo4.MaxLength = 100
            Me.columnBillPaymentMode.AllowDBNull = False
            Me.columnBillPaymentMode.Caption = "Bill Payment Mode"
            Me.columnBillPaymentMode.MaxLength = 10
            Me.columnBillAllowBarcodeScan.AllowDBNull = False
            Me.columnBillAllowBarcodeScan.Caption = "Bill Allow Barcode Scan"
            Me.columnBillAllowBarcodeScan.MaxLength = 1
            Me.columnIsActive.AllowDBNull = False
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.AllowDBNull = False
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = False
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = False
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = False
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = False
            Me.columnRMSProductGroupDisplayButtonImage.Caption = "Product Group Display Image"
            Me.columnDocumentRemark.Caption = "Document Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcRazerMerchantServiceRow() As AcRazerMerchantServiceRow
            Return CType(Me.NewRow, AcRazerMerchantServiceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcRazerMerchantServiceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcRazerMerchantServiceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcRazerMerchantServiceRowChanged(Me, New AcRazerMerchantServiceRowChangeEvent(CType(e.Row, AcRazerMerchantServiceRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcRazerMerchantServiceRowChanging(Me, New AcRazerMerchantServiceRowChangeEvent(CType(e.Row, AcRazerMerchantServiceRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcRazerMerchantServiceRowDeleted(Me, New AcRazerMerchantServiceRowChangeEvent(CType(e.Row, AcRazerMerchantServiceRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcRazerMerchantServiceRowDeleting(Me, New AcRazerMerchantServiceRowChangeEvent(CType(e.Row, AcRazerMerchantServiceRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcRazerMerchantServiceRow(ByVal row As AcRazerMerchantServiceRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims23200AcRazerMerchantServiceDM = New ims23200AcRazerMerchantServiceDM()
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
            attribute2.FixedValue = "AcRazerMerchantServiceDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Public Class AcRazerMerchantServiceRow
        Inherits Global.System.Data.DataRow

        Private tableAcRazerMerchantService As AcRazerMerchantServiceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcRazerMerchantService = CType(Me.Table, AcRazerMerchantServiceDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcRazerMerchantServiceID() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.AcRazerMerchantServiceIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.AcRazerMerchantServiceIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSCategory() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.RMSCategoryColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.RMSCategoryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSCountry() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.RMSCountryColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.RMSCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSProductGroup() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.RMSProductGroupColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.RMSProductGroupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSProductCode() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.RMSProductCodeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.RMSProductCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSProductName() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.RMSProductNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.RMSProductNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSItemPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.RMSItemPriceColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcRazerMerchantService.RMSItemPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillMinAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillMinAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcRazerMerchantService.BillMinAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillMaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillMaxAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcRazerMerchantService.BillMaxAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillReferenceNo1() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillReferenceNo1Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.BillReferenceNo1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillReferenceNo2() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillReferenceNo2Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.BillReferenceNo2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillReferenceNo3() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillReferenceNo3Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.BillReferenceNo3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillReferenceNo4() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillReferenceNo4Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.BillReferenceNo4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillPaymentMode() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillPaymentModeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.BillPaymentModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BillAllowBarcodeScan() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.BillAllowBarcodeScanColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.BillAllowBarcodeScanColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.IsActiveColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.IsActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.CreateByColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.CreateDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcRazerMerchantService.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.EditByColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.EditDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcRazerMerchantService.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcRazerMerchantService.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcRazerMerchantService.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RMSProductGroupDisplayButtonImage() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableAcRazerMerchantService.RMSProductGroupDisplayButtonImageColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMSProductGroupDisplayButtonImage' in table 'AcRazerMerchantService' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableAcRazerMerchantService.RMSProductGroupDisplayButtonImageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentRemark() As String
            Get
                Try
                    Return CType(Me(Me.tableAcRazerMerchantService.DocumentRemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcRazerMerchantService' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.DocumentRemarkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcRazerMerchantService.ExtraRemark1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcRazerMerchantService' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.ExtraRemark1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcRazerMerchantService.ExtraRemark2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcRazerMerchantService' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.ExtraRemark2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcRazerMerchantService.ExtraRemark3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcRazerMerchantService' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.ExtraRemark3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcRazerMerchantService.ExtraRemark4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcRazerMerchantService' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcRazerMerchantService.ExtraRemark4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRMSProductGroupDisplayButtonImageNull() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantService.RMSProductGroupDisplayButtonImageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRMSProductGroupDisplayButtonImageNull()
            Me(Me.tableAcRazerMerchantService.RMSProductGroupDisplayButtonImageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantService.DocumentRemarkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcRazerMerchantService.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantService.ExtraRemark1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcRazerMerchantService.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantService.ExtraRemark2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcRazerMerchantService.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantService.ExtraRemark3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcRazerMerchantService.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantService.ExtraRemark4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcRazerMerchantService.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcRazerMerchantServiceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcRazerMerchantServiceRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcRazerMerchantServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcRazerMerchantServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22110AcSupPaymentPDCMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims22110AcSupPaymentPDCMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSupPaymentPDCM As AcSupPaymentPDCMDataTable
    
    Private tableAcSupPaymentPDCD As AcSupPaymentPDCDDataTable
    
    Private tableAcSupPaymentPDCFile As AcSupPaymentPDCFileDataTable
    
    Private tableAcSupPaymentPDCPay As AcSupPaymentPDCPayDataTable
    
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
            If (Not (ds.Tables("AcSupPaymentPDCM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCMDataTable(ds.Tables("AcSupPaymentPDCM")))
            End If
            If (Not (ds.Tables("AcSupPaymentPDCD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCDDataTable(ds.Tables("AcSupPaymentPDCD")))
            End If
            If (Not (ds.Tables("AcSupPaymentPDCFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCFileDataTable(ds.Tables("AcSupPaymentPDCFile")))
            End If
            If (Not (ds.Tables("AcSupPaymentPDCPay")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCPayDataTable(ds.Tables("AcSupPaymentPDCPay")))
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
    Public ReadOnly Property AcSupPaymentPDCM() As AcSupPaymentPDCMDataTable
        Get
            Return Me.tableAcSupPaymentPDCM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupPaymentPDCD() As AcSupPaymentPDCDDataTable
        Get
            Return Me.tableAcSupPaymentPDCD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupPaymentPDCFile() As AcSupPaymentPDCFileDataTable
        Get
            Return Me.tableAcSupPaymentPDCFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupPaymentPDCPay() As AcSupPaymentPDCPayDataTable
        Get
            Return Me.tableAcSupPaymentPDCPay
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
        Dim cln As ims22110AcSupPaymentPDCMDM = CType(MyBase.Clone,ims22110AcSupPaymentPDCMDM)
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
            If (Not (ds.Tables("AcSupPaymentPDCM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCMDataTable(ds.Tables("AcSupPaymentPDCM")))
            End If
            If (Not (ds.Tables("AcSupPaymentPDCD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCDDataTable(ds.Tables("AcSupPaymentPDCD")))
            End If
            If (Not (ds.Tables("AcSupPaymentPDCFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCFileDataTable(ds.Tables("AcSupPaymentPDCFile")))
            End If
            If (Not (ds.Tables("AcSupPaymentPDCPay")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupPaymentPDCPayDataTable(ds.Tables("AcSupPaymentPDCPay")))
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
        Me.tableAcSupPaymentPDCM = CType(MyBase.Tables("AcSupPaymentPDCM"),AcSupPaymentPDCMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupPaymentPDCM) Is Nothing) Then
                Me.tableAcSupPaymentPDCM.InitVars
            End If
        End If
        Me.tableAcSupPaymentPDCD = CType(MyBase.Tables("AcSupPaymentPDCD"),AcSupPaymentPDCDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupPaymentPDCD) Is Nothing) Then
                Me.tableAcSupPaymentPDCD.InitVars
            End If
        End If
        Me.tableAcSupPaymentPDCFile = CType(MyBase.Tables("AcSupPaymentPDCFile"),AcSupPaymentPDCFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupPaymentPDCFile) Is Nothing) Then
                Me.tableAcSupPaymentPDCFile.InitVars
            End If
        End If
        Me.tableAcSupPaymentPDCPay = CType(MyBase.Tables("AcSupPaymentPDCPay"),AcSupPaymentPDCPayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupPaymentPDCPay) Is Nothing) Then
                Me.tableAcSupPaymentPDCPay.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22110AcSupPaymentPDCMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupPaymentPDCM = New AcSupPaymentPDCMDataTable()
        MyBase.Tables.Add(Me.tableAcSupPaymentPDCM)
        Me.tableAcSupPaymentPDCD = New AcSupPaymentPDCDDataTable()
        MyBase.Tables.Add(Me.tableAcSupPaymentPDCD)
        Me.tableAcSupPaymentPDCFile = New AcSupPaymentPDCFileDataTable()
        MyBase.Tables.Add(Me.tableAcSupPaymentPDCFile)
        Me.tableAcSupPaymentPDCPay = New AcSupPaymentPDCPayDataTable()
        MyBase.Tables.Add(Me.tableAcSupPaymentPDCPay)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupPaymentPDCM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupPaymentPDCD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupPaymentPDCFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupPaymentPDCPay() As Boolean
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
        Dim ds As ims22110AcSupPaymentPDCMDM = New ims22110AcSupPaymentPDCMDM()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupPaymentPDCMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPaymentPDCMRow)
        
        Private columnAcSupPaymentPDCMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentItemAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemAppliedDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemBalanceAmount As Global.System.Data.DataColumn
        
        Private columnDocumentPaymentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnSupplierAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoTrade As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnImportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnAcSupPaymentTypeID As Global.System.Data.DataColumn
        
        Private columnPayee As Global.System.Data.DataColumn
        
        Private columnBusinessRegisterNumber As Global.System.Data.DataColumn
        
        Private columnMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnMatchDocumentDate As Global.System.Data.DataColumn
        
        Private columnMatchPaymentItemReferenceNumber As Global.System.Data.DataColumn
        
        Private columnMatchInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAppliedDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyBalanceAmount As Global.System.Data.DataColumn
        
        Private columnDocumentPaymentCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeLossAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainLossAmount As Global.System.Data.DataColumn
        
        Private columnIsCleared As Global.System.Data.DataColumn
        
        Private columnChequeDate As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupPaymentPDCM"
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
        Public ReadOnly Property AcSupPaymentPDCMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPaymentPDCMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierID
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
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemAppliedDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemAppliedDiscountAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemAppliedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemAppliedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemBalanceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentUnappliedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentUnappliedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property
        
    End Class
    
End Class

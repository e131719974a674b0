Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25260AcEInvoiceConsolidateMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25260AcEInvoiceConsolidateMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcEInvoiceConsolidateM As AcEInvoiceConsolidateMDataTable
    
    Private tableAcEInvoiceConsolidateD As AcEInvoiceConsolidateDDataTable
    
    Private tableAcEInvoiceConsolidateMDocumentAs As AcEInvoiceConsolidateMDocumentAsDataTable
    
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
            If (Not (ds.Tables("AcEInvoiceConsolidateM")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceConsolidateMDataTable(ds.Tables("AcEInvoiceConsolidateM")))
            End If
            If (Not (ds.Tables("AcEInvoiceConsolidateD")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceConsolidateDDataTable(ds.Tables("AcEInvoiceConsolidateD")))
            End If
            If (Not (ds.Tables("AcEInvoiceConsolidateMDocumentAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceConsolidateMDocumentAsDataTable(ds.Tables("AcEInvoiceConsolidateMDocumentAs")))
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
    Public ReadOnly Property AcEInvoiceConsolidateM() As AcEInvoiceConsolidateMDataTable
        Get
            Return Me.tableAcEInvoiceConsolidateM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEInvoiceConsolidateD() As AcEInvoiceConsolidateDDataTable
        Get
            Return Me.tableAcEInvoiceConsolidateD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEInvoiceConsolidateMDocumentAs() As AcEInvoiceConsolidateMDocumentAsDataTable
        Get
            Return Me.tableAcEInvoiceConsolidateMDocumentAs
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
        Dim cln As ims25260AcEInvoiceConsolidateMDM = CType(MyBase.Clone,ims25260AcEInvoiceConsolidateMDM)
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
            If (Not (ds.Tables("AcEInvoiceConsolidateM")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceConsolidateMDataTable(ds.Tables("AcEInvoiceConsolidateM")))
            End If
            If (Not (ds.Tables("AcEInvoiceConsolidateD")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceConsolidateDDataTable(ds.Tables("AcEInvoiceConsolidateD")))
            End If
            If (Not (ds.Tables("AcEInvoiceConsolidateMDocumentAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceConsolidateMDocumentAsDataTable(ds.Tables("AcEInvoiceConsolidateMDocumentAs")))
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
        Me.tableAcEInvoiceConsolidateM = CType(MyBase.Tables("AcEInvoiceConsolidateM"),AcEInvoiceConsolidateMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcEInvoiceConsolidateM) Is Nothing) Then
                Me.tableAcEInvoiceConsolidateM.InitVars
            End If
        End If
        Me.tableAcEInvoiceConsolidateD = CType(MyBase.Tables("AcEInvoiceConsolidateD"),AcEInvoiceConsolidateDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcEInvoiceConsolidateD) Is Nothing) Then
                Me.tableAcEInvoiceConsolidateD.InitVars
            End If
        End If
        Me.tableAcEInvoiceConsolidateMDocumentAs = CType(MyBase.Tables("AcEInvoiceConsolidateMDocumentAs"),AcEInvoiceConsolidateMDocumentAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcEInvoiceConsolidateMDocumentAs) Is Nothing) Then
                Me.tableAcEInvoiceConsolidateMDocumentAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25260AcEInvoiceConsolidateMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcEInvoiceConsolidateM = New AcEInvoiceConsolidateMDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceConsolidateM)
        Me.tableAcEInvoiceConsolidateD = New AcEInvoiceConsolidateDDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceConsolidateD)
        Me.tableAcEInvoiceConsolidateMDocumentAs = New AcEInvoiceConsolidateMDocumentAsDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceConsolidateMDocumentAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceConsolidateM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceConsolidateD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceConsolidateMDocumentAs() As Boolean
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
        Dim ds As ims25260AcEInvoiceConsolidateMDM = New ims25260AcEInvoiceConsolidateMDM()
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
    Partial Public Class AcEInvoiceConsolidateMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceConsolidateMRow)
        
        Private columnIsSVDP As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceConsolidateMID As Global.System.Data.DataColumn
        
        Private columnYearMonthID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentSource As Global.System.Data.DataColumn
        
        Private columnDocumentType As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnConsolidateDate As Global.System.Data.DataColumn
        
        Private columnConsolidateDateTime As Global.System.Data.DataColumn
        
        Private columnConsolidateDocumentTypeShort As Global.System.Data.DataColumn
        
        Private columnConsolidateBatchNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnIsEnableEInvoiceMYS As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentStatusID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallStatusID As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceEligibleSubmitDateFrom As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceEligibleSubmitDateTo As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceScheduledSubmitDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleSubmitDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleSubmitDateTo As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleScheduledSubmitDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleRequestRejectDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleRequestRejectDateTo As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleCancelDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleCancelDateTo As Global.System.Data.DataColumn
        
        Private columnIsConsolidatedEInvoice As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentNumber_Consolidated As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegName_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegName_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTIN_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceSupplierRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegSSTNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTourismTaxRegNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegEmail_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceSupplierMSICID_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegBusinessActivityDescription_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTIN_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceBuyerRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegSSTNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegEmail_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine0_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine1_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine2_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressPostalZone_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressCityName_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine0_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine1_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine2_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressPostalZone_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressCityName_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegContactNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegContactNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceVersion As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationUUID_Original As Global.System.Data.DataColumn
        
        Private columnEInvoiceCancelReason As Global.System.Data.DataColumn
        
        Private columnEInvoiceDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoiceIssuerDigitalSignature As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID As Global.System.Data.DataColumn
        
        Private columnEInvoiceCurrencyRate As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceBillingFrequencyID As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillingPeriodStartDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillingPeriodEndDate As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID_Document As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTaxAmountPerTaxType As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTotalTaxableAmountPerTaxType As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTaxExemptionDetails As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentAmountExemptedFromTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalExcludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalIncludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalNetAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalDiscountValue As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalFeeChargeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalTaxAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalPayableAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceRoundingAmount As Global.System.Data.DataColumn
        
        Private columnAcEInvoicePaymentModeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceSupplierBankAccountNumber As Global.System.Data.DataColumn
        
        Private columnEInvoicePaymentTerms As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentAmount As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentDate As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsShippingRecipientApplicable As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsBillingSameAsShipping As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientName As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine0 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine1 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine2 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressPostalZone As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressCityName As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientTIN As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientRegNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceCustomsFormReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceIncoterms As Global.System.Data.DataColumn
        
        Private columnEInvoiceFreeTradeAgreement As Global.System.Data.DataColumn
        
        Private columnEInvoiceAuthorisationNumberForCertifiedExporter As Global.System.Data.DataColumn
        
        Private columnEInvoiceCustomsFormNo2ReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceAdditionalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceAdditionalFeeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesIsEnabled As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesReason As Global.System.Data.DataColumn
        
        Private columnEInvoiceSubmissionUUID As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationUUID As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationLink As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessStamp As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessName As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessBy As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessStartDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessEndDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessLog As Global.System.Data.DataColumn
        
        Private columnEInvoiceTELBEBEXSelfServiceUrl As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoicePaymentModeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc_Document As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchType As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchReferenceNumber As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceConsolidateMRowChanging As AcEInvoiceConsolidateMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceConsolidateMRowChanged As AcEInvoiceConsolidateMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceConsolidateMRowDeleting As AcEInvoiceConsolidateMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceConsolidateMRowDeleted As AcEInvoiceConsolidateMRowChangeEventHandler
        
        Public ReadOnly Property IsSVDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSVDP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcEInvoiceConsolidateM"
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
        
    End Class
    
End Class

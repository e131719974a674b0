Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20751AcPromotionBuyAndFreeSchStockWizardDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20751AcPromotionBuyAndFreeSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcPromotionBuyAndFreePlanSchPromoDay As AcPromotionBuyAndFreePlanSchPromoDayDataTable
    
    Private tableAcPromotionBuyAndFreePlanSchPromoM As AcPromotionBuyAndFreePlanSchPromoMDataTable
    
    Private tableAcPromotionBuyAndFreePlanSchPromoMBatch As AcPromotionBuyAndFreePlanSchPromoMBatchDataTable
    
    Private tableAcPromotionBuyAndFreePlanSchStock As AcPromotionBuyAndFreePlanSchStockDataTable
    
    Private tableAcPromotionBuyAndFreePlanSchMemGrp As AcPromotionBuyAndFreePlanSchMemGrpDataTable
    
    Private tableAcPromotionBuyAndFreePlanStockBuy As AcPromotionBuyAndFreePlanStockBuyDataTable
    
    Private tableAcPromotionBuyAndFreePlanStockFree As AcPromotionBuyAndFreePlanStockFreeDataTable
    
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
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchPromoDayDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchPromoMDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchPromoMBatchDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchPromoMBatch")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchStock")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchStockDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchStock")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchMemGrp")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchMemGrpDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchMemGrp")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanStockBuy")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanStockBuyDataTable(ds.Tables("AcPromotionBuyAndFreePlanStockBuy")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanStockFree")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanStockFreeDataTable(ds.Tables("AcPromotionBuyAndFreePlanStockFree")))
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
    Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoDay() As AcPromotionBuyAndFreePlanSchPromoDayDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanSchPromoDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoM() As AcPromotionBuyAndFreePlanSchPromoMDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanSchPromoM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMBatch() As AcPromotionBuyAndFreePlanSchPromoMBatchDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanSchPromoMBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionBuyAndFreePlanSchStock() As AcPromotionBuyAndFreePlanSchStockDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanSchStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionBuyAndFreePlanSchMemGrp() As AcPromotionBuyAndFreePlanSchMemGrpDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanSchMemGrp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionBuyAndFreePlanStockBuy() As AcPromotionBuyAndFreePlanStockBuyDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanStockBuy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionBuyAndFreePlanStockFree() As AcPromotionBuyAndFreePlanStockFreeDataTable
        Get
            Return Me.tableAcPromotionBuyAndFreePlanStockFree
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
        Dim cln As ims20751AcPromotionBuyAndFreeSchStockWizardDM = CType(MyBase.Clone,ims20751AcPromotionBuyAndFreeSchStockWizardDM)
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
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchPromoDayDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchPromoMDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchPromoMBatchDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchPromoMBatch")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchStock")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchStockDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchStock")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanSchMemGrp")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanSchMemGrpDataTable(ds.Tables("AcPromotionBuyAndFreePlanSchMemGrp")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanStockBuy")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanStockBuyDataTable(ds.Tables("AcPromotionBuyAndFreePlanStockBuy")))
            End If
            If (Not (ds.Tables("AcPromotionBuyAndFreePlanStockFree")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionBuyAndFreePlanStockFreeDataTable(ds.Tables("AcPromotionBuyAndFreePlanStockFree")))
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
        Me.tableAcPromotionBuyAndFreePlanSchPromoDay = CType(MyBase.Tables("AcPromotionBuyAndFreePlanSchPromoDay"),AcPromotionBuyAndFreePlanSchPromoDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanSchPromoDay) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanSchPromoDay.InitVars
            End If
        End If
        Me.tableAcPromotionBuyAndFreePlanSchPromoM = CType(MyBase.Tables("AcPromotionBuyAndFreePlanSchPromoM"),AcPromotionBuyAndFreePlanSchPromoMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanSchPromoM) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanSchPromoM.InitVars
            End If
        End If
        Me.tableAcPromotionBuyAndFreePlanSchPromoMBatch = CType(MyBase.Tables("AcPromotionBuyAndFreePlanSchPromoMBatch"),AcPromotionBuyAndFreePlanSchPromoMBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanSchPromoMBatch) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanSchPromoMBatch.InitVars
            End If
        End If
        Me.tableAcPromotionBuyAndFreePlanSchStock = CType(MyBase.Tables("AcPromotionBuyAndFreePlanSchStock"),AcPromotionBuyAndFreePlanSchStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanSchStock) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanSchStock.InitVars
            End If
        End If
        Me.tableAcPromotionBuyAndFreePlanSchMemGrp = CType(MyBase.Tables("AcPromotionBuyAndFreePlanSchMemGrp"),AcPromotionBuyAndFreePlanSchMemGrpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanSchMemGrp) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanSchMemGrp.InitVars
            End If
        End If
        Me.tableAcPromotionBuyAndFreePlanStockBuy = CType(MyBase.Tables("AcPromotionBuyAndFreePlanStockBuy"),AcPromotionBuyAndFreePlanStockBuyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanStockBuy) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanStockBuy.InitVars
            End If
        End If
        Me.tableAcPromotionBuyAndFreePlanStockFree = CType(MyBase.Tables("AcPromotionBuyAndFreePlanStockFree"),AcPromotionBuyAndFreePlanStockFreeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionBuyAndFreePlanStockFree) Is Nothing) Then
                Me.tableAcPromotionBuyAndFreePlanStockFree.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20751AcPromotionBuyAndFreeSchStockWizardDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcPromotionBuyAndFreePlanSchPromoDay = New AcPromotionBuyAndFreePlanSchPromoDayDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanSchPromoDay)
        Me.tableAcPromotionBuyAndFreePlanSchPromoM = New AcPromotionBuyAndFreePlanSchPromoMDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanSchPromoM)
        Me.tableAcPromotionBuyAndFreePlanSchPromoMBatch = New AcPromotionBuyAndFreePlanSchPromoMBatchDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanSchPromoMBatch)
        Me.tableAcPromotionBuyAndFreePlanSchStock = New AcPromotionBuyAndFreePlanSchStockDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanSchStock)
        Me.tableAcPromotionBuyAndFreePlanSchMemGrp = New AcPromotionBuyAndFreePlanSchMemGrpDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanSchMemGrp)
        Me.tableAcPromotionBuyAndFreePlanStockBuy = New AcPromotionBuyAndFreePlanStockBuyDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanStockBuy)
        Me.tableAcPromotionBuyAndFreePlanStockFree = New AcPromotionBuyAndFreePlanStockFreeDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionBuyAndFreePlanStockFree)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanSchPromoDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanSchPromoM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanSchPromoMBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanSchStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanSchMemGrp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanStockBuy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionBuyAndFreePlanStockFree() As Boolean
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
        Dim ds As ims20751AcPromotionBuyAndFreeSchStockWizardDM = New ims20751AcPromotionBuyAndFreeSchStockWizardDM()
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
    Partial Public Class AcPromotionBuyAndFreePlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionBuyAndFreePlanSchPromoDayRow)
        
        Private columnAcPromotionBuyAndFreePlanSchPromoDayID As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnIsPromoDay As Global.System.Data.DataColumn
        
        Private columnPromoDayCode As Global.System.Data.DataColumn
        
        Private columnPromoStartTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
    End Class
    
End Class

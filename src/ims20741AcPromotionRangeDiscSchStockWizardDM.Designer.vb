'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20741AcPromotionRangeDiscSchStockWizardDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20741AcPromotionRangeDiscSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcPromotionRangeDiscPlanSchPromoDay As AcPromotionRangeDiscPlanSchPromoDayDataTable
    
    Private tableAcPromotionRangeDiscPlanSchPromoM As AcPromotionRangeDiscPlanSchPromoMDataTable
    
    Private tableAcPromotionRangeDiscPlanSchPromoMBatch As AcPromotionRangeDiscPlanSchPromoMBatchDataTable
    
    Private tableAcPromotionRangeDiscPlanSchRange As AcPromotionRangeDiscPlanSchRangeDataTable
    
    Private tableAcPromotionRangeDiscPlanSchStock As AcPromotionRangeDiscPlanSchStockDataTable
    
    Private tableAcPromotionRangeDiscPlanSchMemGrp As AcPromotionRangeDiscPlanSchMemGrpDataTable
    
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
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchPromoDayDataTable(ds.Tables("AcPromotionRangeDiscPlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchPromoMDataTable(ds.Tables("AcPromotionRangeDiscPlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchPromoMBatchDataTable(ds.Tables("AcPromotionRangeDiscPlanSchPromoMBatch")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchRange")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchRangeDataTable(ds.Tables("AcPromotionRangeDiscPlanSchRange")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchStock")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchStockDataTable(ds.Tables("AcPromotionRangeDiscPlanSchStock")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchMemGrp")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchMemGrpDataTable(ds.Tables("AcPromotionRangeDiscPlanSchMemGrp")))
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
    Public ReadOnly Property AcPromotionRangeDiscPlanSchPromoDay() As AcPromotionRangeDiscPlanSchPromoDayDataTable
        Get
            Return Me.tableAcPromotionRangeDiscPlanSchPromoDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionRangeDiscPlanSchPromoM() As AcPromotionRangeDiscPlanSchPromoMDataTable
        Get
            Return Me.tableAcPromotionRangeDiscPlanSchPromoM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionRangeDiscPlanSchPromoMBatch() As AcPromotionRangeDiscPlanSchPromoMBatchDataTable
        Get
            Return Me.tableAcPromotionRangeDiscPlanSchPromoMBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionRangeDiscPlanSchRange() As AcPromotionRangeDiscPlanSchRangeDataTable
        Get
            Return Me.tableAcPromotionRangeDiscPlanSchRange
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionRangeDiscPlanSchStock() As AcPromotionRangeDiscPlanSchStockDataTable
        Get
            Return Me.tableAcPromotionRangeDiscPlanSchStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionRangeDiscPlanSchMemGrp() As AcPromotionRangeDiscPlanSchMemGrpDataTable
        Get
            Return Me.tableAcPromotionRangeDiscPlanSchMemGrp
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
        Dim cln As ims20741AcPromotionRangeDiscSchStockWizardDM = CType(MyBase.Clone,ims20741AcPromotionRangeDiscSchStockWizardDM)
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
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchPromoDayDataTable(ds.Tables("AcPromotionRangeDiscPlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchPromoMDataTable(ds.Tables("AcPromotionRangeDiscPlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchPromoMBatchDataTable(ds.Tables("AcPromotionRangeDiscPlanSchPromoMBatch")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchRange")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchRangeDataTable(ds.Tables("AcPromotionRangeDiscPlanSchRange")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchStock")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchStockDataTable(ds.Tables("AcPromotionRangeDiscPlanSchStock")))
            End If
            If (Not (ds.Tables("AcPromotionRangeDiscPlanSchMemGrp")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionRangeDiscPlanSchMemGrpDataTable(ds.Tables("AcPromotionRangeDiscPlanSchMemGrp")))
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
        Me.tableAcPromotionRangeDiscPlanSchPromoDay = CType(MyBase.Tables("AcPromotionRangeDiscPlanSchPromoDay"),AcPromotionRangeDiscPlanSchPromoDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionRangeDiscPlanSchPromoDay) Is Nothing) Then
                Me.tableAcPromotionRangeDiscPlanSchPromoDay.InitVars
            End If
        End If
        Me.tableAcPromotionRangeDiscPlanSchPromoM = CType(MyBase.Tables("AcPromotionRangeDiscPlanSchPromoM"),AcPromotionRangeDiscPlanSchPromoMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionRangeDiscPlanSchPromoM) Is Nothing) Then
                Me.tableAcPromotionRangeDiscPlanSchPromoM.InitVars
            End If
        End If
        Me.tableAcPromotionRangeDiscPlanSchPromoMBatch = CType(MyBase.Tables("AcPromotionRangeDiscPlanSchPromoMBatch"),AcPromotionRangeDiscPlanSchPromoMBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionRangeDiscPlanSchPromoMBatch) Is Nothing) Then
                Me.tableAcPromotionRangeDiscPlanSchPromoMBatch.InitVars
            End If
        End If
        Me.tableAcPromotionRangeDiscPlanSchRange = CType(MyBase.Tables("AcPromotionRangeDiscPlanSchRange"),AcPromotionRangeDiscPlanSchRangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionRangeDiscPlanSchRange) Is Nothing) Then
                Me.tableAcPromotionRangeDiscPlanSchRange.InitVars
            End If
        End If
        Me.tableAcPromotionRangeDiscPlanSchStock = CType(MyBase.Tables("AcPromotionRangeDiscPlanSchStock"),AcPromotionRangeDiscPlanSchStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionRangeDiscPlanSchStock) Is Nothing) Then
                Me.tableAcPromotionRangeDiscPlanSchStock.InitVars
            End If
        End If
        Me.tableAcPromotionRangeDiscPlanSchMemGrp = CType(MyBase.Tables("AcPromotionRangeDiscPlanSchMemGrp"),AcPromotionRangeDiscPlanSchMemGrpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionRangeDiscPlanSchMemGrp) Is Nothing) Then
                Me.tableAcPromotionRangeDiscPlanSchMemGrp.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20741AcPromotionRangeDiscSchStockWizardDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcPromotionRangeDiscPlanSchPromoDay = New AcPromotionRangeDiscPlanSchPromoDayDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionRangeDiscPlanSchPromoDay)
        Me.tableAcPromotionRangeDiscPlanSchPromoM = New AcPromotionRangeDiscPlanSchPromoMDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionRangeDiscPlanSchPromoM)
        Me.tableAcPromotionRangeDiscPlanSchPromoMBatch = New AcPromotionRangeDiscPlanSchPromoMBatchDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionRangeDiscPlanSchPromoMBatch)
        Me.tableAcPromotionRangeDiscPlanSchRange = New AcPromotionRangeDiscPlanSchRangeDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionRangeDiscPlanSchRange)
        Me.tableAcPromotionRangeDiscPlanSchStock = New AcPromotionRangeDiscPlanSchStockDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionRangeDiscPlanSchStock)
        Me.tableAcPromotionRangeDiscPlanSchMemGrp = New AcPromotionRangeDiscPlanSchMemGrpDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionRangeDiscPlanSchMemGrp)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionRangeDiscPlanSchPromoDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionRangeDiscPlanSchPromoM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionRangeDiscPlanSchPromoMBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionRangeDiscPlanSchRange() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionRangeDiscPlanSchStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionRangeDiscPlanSchMemGrp() As Boolean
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
        Dim ds As ims20741AcPromotionRangeDiscSchStockWizardDM = New ims20741AcPromotionRangeDiscSchStockWizardDM()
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
    Partial Public Class AcPromotionRangeDiscPlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionRangeDiscPlanSchPromoDayRow)
        
        Private columnAcPromotionRangeDiscPlanSchPromoDayID As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionRangeDiscPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnIsPromoDay As Global.System.Data.DataColumn
        
        Private columnPromoDayCode As Global.System.Data.DataColumn
        
        Private columnPromoStartTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPromotionRangeDiscPlanSchPromoDay"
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
        Public ReadOnly Property AcPromotionRangeDiscPlanSchPromoDayIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionRangeDiscPlanSchPromoDayID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionRangeDiscPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionRangeDiscPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionRangeDiscPlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionRangeDiscPlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPromoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPromoDay
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoDayRowChanging As AcPromotionRangeDiscPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoDayRowChanged As AcPromotionRangeDiscPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoDayRowDeleting As AcPromotionRangeDiscPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoDayRowDeleted As AcPromotionRangeDiscPlanSchPromoDayRowChangeEventHandler
        
    End Class
    
End Class

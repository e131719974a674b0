'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20731AcPromotionMemberGroupSchStockWizardDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20731AcPromotionMemberGroupSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcPromotionMemberGroupPlanSchMemGrp As AcPromotionMemberGroupPlanSchMemGrpDataTable
    
    Private tableAcPromotionMemberGroupPlanSchPromoDay As AcPromotionMemberGroupPlanSchPromoDayDataTable
    
    Private tableAcPromotionMemberGroupPlanSchPromoM As AcPromotionMemberGroupPlanSchPromoMDataTable
    
    Private tableAcPromotionMemberGroupPlanSchPromoMBatch As AcPromotionMemberGroupPlanSchPromoMBatchDataTable
    
    Private tableAcPromotionMemberGroupPlanSchStock As AcPromotionMemberGroupPlanSchStockDataTable
    
    Private tableAcPromotionMemberGroupPlanSchStockGroup As AcPromotionMemberGroupPlanSchStockGroupDataTable
    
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
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchMemGrp")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchMemGrpDataTable(ds.Tables("AcPromotionMemberGroupPlanSchMemGrp")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchPromoDayDataTable(ds.Tables("AcPromotionMemberGroupPlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchPromoMDataTable(ds.Tables("AcPromotionMemberGroupPlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchPromoMBatchDataTable(ds.Tables("AcPromotionMemberGroupPlanSchPromoMBatch")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchStock")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchStockDataTable(ds.Tables("AcPromotionMemberGroupPlanSchStock")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchStockGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchStockGroupDataTable(ds.Tables("AcPromotionMemberGroupPlanSchStockGroup")))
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
    Public ReadOnly Property AcPromotionMemberGroupPlanSchMemGrp() As AcPromotionMemberGroupPlanSchMemGrpDataTable
        Get
            Return Me.tableAcPromotionMemberGroupPlanSchMemGrp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoDay() As AcPromotionMemberGroupPlanSchPromoDayDataTable
        Get
            Return Me.tableAcPromotionMemberGroupPlanSchPromoDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoM() As AcPromotionMemberGroupPlanSchPromoMDataTable
        Get
            Return Me.tableAcPromotionMemberGroupPlanSchPromoM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoMBatch() As AcPromotionMemberGroupPlanSchPromoMBatchDataTable
        Get
            Return Me.tableAcPromotionMemberGroupPlanSchPromoMBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionMemberGroupPlanSchStock() As AcPromotionMemberGroupPlanSchStockDataTable
        Get
            Return Me.tableAcPromotionMemberGroupPlanSchStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPromotionMemberGroupPlanSchStockGroup() As AcPromotionMemberGroupPlanSchStockGroupDataTable
        Get
            Return Me.tableAcPromotionMemberGroupPlanSchStockGroup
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
        Dim cln As ims20731AcPromotionMemberGroupSchStockWizardDM = CType(MyBase.Clone,ims20731AcPromotionMemberGroupSchStockWizardDM)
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
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchMemGrp")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchMemGrpDataTable(ds.Tables("AcPromotionMemberGroupPlanSchMemGrp")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchPromoDay")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchPromoDayDataTable(ds.Tables("AcPromotionMemberGroupPlanSchPromoDay")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchPromoMDataTable(ds.Tables("AcPromotionMemberGroupPlanSchPromoM")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchPromoMBatchDataTable(ds.Tables("AcPromotionMemberGroupPlanSchPromoMBatch")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchStock")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchStockDataTable(ds.Tables("AcPromotionMemberGroupPlanSchStock")))
            End If
            If (Not (ds.Tables("AcPromotionMemberGroupPlanSchStockGroup")) Is Nothing) Then
                MyBase.Tables.Add(New AcPromotionMemberGroupPlanSchStockGroupDataTable(ds.Tables("AcPromotionMemberGroupPlanSchStockGroup")))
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
        Me.tableAcPromotionMemberGroupPlanSchMemGrp = CType(MyBase.Tables("AcPromotionMemberGroupPlanSchMemGrp"),AcPromotionMemberGroupPlanSchMemGrpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionMemberGroupPlanSchMemGrp) Is Nothing) Then
                Me.tableAcPromotionMemberGroupPlanSchMemGrp.InitVars
            End If
        End If
        Me.tableAcPromotionMemberGroupPlanSchPromoDay = CType(MyBase.Tables("AcPromotionMemberGroupPlanSchPromoDay"),AcPromotionMemberGroupPlanSchPromoDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionMemberGroupPlanSchPromoDay) Is Nothing) Then
                Me.tableAcPromotionMemberGroupPlanSchPromoDay.InitVars
            End If
        End If
        Me.tableAcPromotionMemberGroupPlanSchPromoM = CType(MyBase.Tables("AcPromotionMemberGroupPlanSchPromoM"),AcPromotionMemberGroupPlanSchPromoMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionMemberGroupPlanSchPromoM) Is Nothing) Then
                Me.tableAcPromotionMemberGroupPlanSchPromoM.InitVars
            End If
        End If
        Me.tableAcPromotionMemberGroupPlanSchPromoMBatch = CType(MyBase.Tables("AcPromotionMemberGroupPlanSchPromoMBatch"),AcPromotionMemberGroupPlanSchPromoMBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionMemberGroupPlanSchPromoMBatch) Is Nothing) Then
                Me.tableAcPromotionMemberGroupPlanSchPromoMBatch.InitVars
            End If
        End If
        Me.tableAcPromotionMemberGroupPlanSchStock = CType(MyBase.Tables("AcPromotionMemberGroupPlanSchStock"),AcPromotionMemberGroupPlanSchStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionMemberGroupPlanSchStock) Is Nothing) Then
                Me.tableAcPromotionMemberGroupPlanSchStock.InitVars
            End If
        End If
        Me.tableAcPromotionMemberGroupPlanSchStockGroup = CType(MyBase.Tables("AcPromotionMemberGroupPlanSchStockGroup"),AcPromotionMemberGroupPlanSchStockGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPromotionMemberGroupPlanSchStockGroup) Is Nothing) Then
                Me.tableAcPromotionMemberGroupPlanSchStockGroup.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20731AcPromotionMemberGroupSchStockWizardDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcPromotionMemberGroupPlanSchMemGrp = New AcPromotionMemberGroupPlanSchMemGrpDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionMemberGroupPlanSchMemGrp)
        Me.tableAcPromotionMemberGroupPlanSchPromoDay = New AcPromotionMemberGroupPlanSchPromoDayDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionMemberGroupPlanSchPromoDay)
        Me.tableAcPromotionMemberGroupPlanSchPromoM = New AcPromotionMemberGroupPlanSchPromoMDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionMemberGroupPlanSchPromoM)
        Me.tableAcPromotionMemberGroupPlanSchPromoMBatch = New AcPromotionMemberGroupPlanSchPromoMBatchDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionMemberGroupPlanSchPromoMBatch)
        Me.tableAcPromotionMemberGroupPlanSchStock = New AcPromotionMemberGroupPlanSchStockDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionMemberGroupPlanSchStock)
        Me.tableAcPromotionMemberGroupPlanSchStockGroup = New AcPromotionMemberGroupPlanSchStockGroupDataTable()
        MyBase.Tables.Add(Me.tableAcPromotionMemberGroupPlanSchStockGroup)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionMemberGroupPlanSchMemGrp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionMemberGroupPlanSchPromoDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionMemberGroupPlanSchPromoM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionMemberGroupPlanSchPromoMBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionMemberGroupPlanSchStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPromotionMemberGroupPlanSchStockGroup() As Boolean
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
        Dim ds As ims20731AcPromotionMemberGroupSchStockWizardDM = New ims20731AcPromotionMemberGroupSchStockWizardDM()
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
    Partial Public Class AcPromotionMemberGroupPlanSchMemGrpDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanSchMemGrpRow)
        
        Private columnAcPromotionMemberGroupPlanSchMemGrpID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcCusGroupID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCusGroupDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPromotionMemberGroupPlanSchMemGrp"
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
        Public ReadOnly Property AcPromotionMemberGroupPlanSchMemGrpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanSchMemGrpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoMBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanSchPromoMBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchMemGrpRowChanging As AcPromotionMemberGroupPlanSchMemGrpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchMemGrpRowChanged As AcPromotionMemberGroupPlanSchMemGrpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchMemGrpRowDeleting As AcPromotionMemberGroupPlanSchMemGrpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchMemGrpRowDeleted As AcPromotionMemberGroupPlanSchMemGrpRowChangeEventHandler
        
    End Class
    
End Class

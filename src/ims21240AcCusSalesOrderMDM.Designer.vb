'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21240AcCusSalesOrderMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21240AcCusSalesOrderMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusSalesOrderD As AcCusSalesOrderDDataTable
    
    Private tableAcCusSalesOrderFile As AcCusSalesOrderFileDataTable
    
    Private tableAcCusSalesOrderM As AcCusSalesOrderMDataTable
    
    Private tableAcCusSalesOrderDOpticalLens As AcCusSalesOrderDOpticalLensDataTable
    
    Private tableAcCusSalesOrderDOpticalContactLens As AcCusSalesOrderDOpticalContactLensDataTable
    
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
            If (Not (ds.Tables("AcCusSalesOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderDDataTable(ds.Tables("AcCusSalesOrderD")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderFileDataTable(ds.Tables("AcCusSalesOrderFile")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderMDataTable(ds.Tables("AcCusSalesOrderM")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderDOpticalLensDataTable(ds.Tables("AcCusSalesOrderDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderDOpticalContactLensDataTable(ds.Tables("AcCusSalesOrderDOpticalContactLens")))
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
    Public ReadOnly Property AcCusSalesOrderD() As AcCusSalesOrderDDataTable
        Get
            Return Me.tableAcCusSalesOrderD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusSalesOrderFile() As AcCusSalesOrderFileDataTable
        Get
            Return Me.tableAcCusSalesOrderFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusSalesOrderM() As AcCusSalesOrderMDataTable
        Get
            Return Me.tableAcCusSalesOrderM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusSalesOrderDOpticalLens() As AcCusSalesOrderDOpticalLensDataTable
        Get
            Return Me.tableAcCusSalesOrderDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusSalesOrderDOpticalContactLens() As AcCusSalesOrderDOpticalContactLensDataTable
        Get
            Return Me.tableAcCusSalesOrderDOpticalContactLens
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
        Dim cln As ims21240AcCusSalesOrderMDM = CType(MyBase.Clone,ims21240AcCusSalesOrderMDM)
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
            If (Not (ds.Tables("AcCusSalesOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderDDataTable(ds.Tables("AcCusSalesOrderD")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderFileDataTable(ds.Tables("AcCusSalesOrderFile")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderMDataTable(ds.Tables("AcCusSalesOrderM")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderDOpticalLensDataTable(ds.Tables("AcCusSalesOrderDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusSalesOrderDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusSalesOrderDOpticalContactLensDataTable(ds.Tables("AcCusSalesOrderDOpticalContactLens")))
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
        Me.tableAcCusSalesOrderD = CType(MyBase.Tables("AcCusSalesOrderD"),AcCusSalesOrderDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusSalesOrderD) Is Nothing) Then
                Me.tableAcCusSalesOrderD.InitVars
            End If
        End If
        Me.tableAcCusSalesOrderFile = CType(MyBase.Tables("AcCusSalesOrderFile"),AcCusSalesOrderFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusSalesOrderFile) Is Nothing) Then
                Me.tableAcCusSalesOrderFile.InitVars
            End If
        End If
        Me.tableAcCusSalesOrderM = CType(MyBase.Tables("AcCusSalesOrderM"),AcCusSalesOrderMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusSalesOrderM) Is Nothing) Then
                Me.tableAcCusSalesOrderM.InitVars
            End If
        End If
        Me.tableAcCusSalesOrderDOpticalLens = CType(MyBase.Tables("AcCusSalesOrderDOpticalLens"),AcCusSalesOrderDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusSalesOrderDOpticalLens) Is Nothing) Then
                Me.tableAcCusSalesOrderDOpticalLens.InitVars
            End If
        End If
        Me.tableAcCusSalesOrderDOpticalContactLens = CType(MyBase.Tables("AcCusSalesOrderDOpticalContactLens"),AcCusSalesOrderDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusSalesOrderDOpticalContactLens) Is Nothing) Then
                Me.tableAcCusSalesOrderDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21240AcCusSalesOrderMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusSalesOrderD = New AcCusSalesOrderDDataTable()
        MyBase.Tables.Add(Me.tableAcCusSalesOrderD)
        Me.tableAcCusSalesOrderFile = New AcCusSalesOrderFileDataTable()
        MyBase.Tables.Add(Me.tableAcCusSalesOrderFile)
        Me.tableAcCusSalesOrderM = New AcCusSalesOrderMDataTable()
        MyBase.Tables.Add(Me.tableAcCusSalesOrderM)
        Me.tableAcCusSalesOrderDOpticalLens = New AcCusSalesOrderDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusSalesOrderDOpticalLens)
        Me.tableAcCusSalesOrderDOpticalContactLens = New AcCusSalesOrderDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusSalesOrderDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusSalesOrderD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusSalesOrderFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusSalesOrderM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusSalesOrderDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusSalesOrderDOpticalContactLens() As Boolean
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
        Dim ds As ims21240AcCusSalesOrderMDM = New ims21240AcCusSalesOrderMDM()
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
    Public Delegate Sub AcCusSalesOrderDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCusSalesOrderDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCusSalesOrderFileRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCusSalesOrderFileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCusSalesOrderMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCusSalesOrderMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCusSalesOrderDOpticalLensRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCusSalesOrderDOpticalLensRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCusSalesOrderDOpticalContactLensRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCusSalesOrderDOpticalContactLensRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcCusSalesOrderDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusSalesOrderDRow)
        
        Private columnAcCusSalesOrderDID As Global.System.Data.DataColumn
        
        Private columnAcCusSalesOrderMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnItemUnitPrice As Global.System.Data.DataColumn
        
        Private columnItemQuantity As Global.System.Data.DataColumn
        
        Private columnItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnItemDiscountType As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmount As Global.System.Data.DataColumn
        
        Private columnItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnItemCurrencyRate As Global.System.Data.DataColumn
        
        Private columnItemLocalGrossTotal As Global.System.Data.DataColumn
        
        Private columnItemLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalTotalPrice As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnItemRemark2 As Global.System.Data.DataColumn
        
        Private columnItemRemark3 As Global.System.Data.DataColumn
        
        Private columnMatchIsActive As Global.System.Data.DataColumn
        
        Private columnMatchType As Global.System.Data.DataColumn
        
        Private columnMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnMatchItemNo As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcTaxID As Global.System.Data.DataColumn
        
        Private columnItemIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnItemIsCapitalGoods As Global.System.Data.DataColumn
        
        Private columnItemGSTPercent As Global.System.Data.DataColumn
        
        Private columnItemUnitPriceInput As Global.System.Data.DataColumn
        
        Private columnItemUnitPriceWithGST As Global.System.Data.DataColumn
        
        Private columnItemUnitPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnItemLocalGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemLocalDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnItemLocalDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnItemLocalTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnItemLocalTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoItem As Global.System.Data.DataColumn
        
        Private columnAccountNoGST As Global.System.Data.DataColumn
        
        Private columnAccountDescItem As Global.System.Data.DataColumn
        
        Private columnAccountDescGST As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockDescription2 As Global.System.Data.DataColumn
        
        Private columnStockUOMRate As Global.System.Data.DataColumn
        
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        Private columnAcStockColorID As Global.System.Data.DataColumn
        
        Private columnAcStockSizeID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        Private columnStockArticleNo As Global.System.Data.DataColumn
        
        Private columnStockISBN As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDBaseID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDescBase As Global.System.Data.DataColumn
        
        Private columnAcStockBrandDesc As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockColorDesc As Global.System.Data.DataColumn
        
        Private columnAcStockSizeDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnStockIsSerialNumber As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelStoreID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelOrderID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelOrderItemID As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnAcTariffID As Global.System.Data.DataColumn
        
        Private columnStockDimensionHeight As Global.System.Data.DataColumn
        
        Private columnStockDimensionWidth As Global.System.Data.DataColumn
        
        Private columnStockDimensionLength As Global.System.Data.DataColumn
        
        Private columnStockWeight As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDDimension As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeight As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnAcDocumentMarketplaceChannelName As Global.System.Data.DataColumn
        
        Private columnAcDocumentMarketplaceOrderID As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicID As Global.System.Data.DataColumn
        
        Private columnMechanicCommissionAmount As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicID2 As Global.System.Data.DataColumn
        
        Private columnMechanicCommissionAmount2 As Global.System.Data.DataColumn
        
        Private columnPackageID As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicName1 As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicName2 As Global.System.Data.DataColumn
        
        Private columnPackageSeq As Global.System.Data.DataColumn
        
        Private columnStockIsBatchControl As Global.System.Data.DataColumn
        
        Private columnStockIsAutoBOM As Global.System.Data.DataColumn
        
        Private columnOpticalLensType As Global.System.Data.DataColumn
        
        Private columnItemRemarkDate1 As Global.System.Data.DataColumn
        
        Private columnItemRemarkDate2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCusSalesOrderD"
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
        Public ReadOnly Property AcCusSalesOrderDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusSalesOrderDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusSalesOrderMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusSalesOrderMID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusSalesOrderDRowChanging As AcCusSalesOrderDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusSalesOrderDRowChanged As AcCusSalesOrderDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusSalesOrderDRowDeleting As AcCusSalesOrderDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusSalesOrderDRowDeleted As AcCusSalesOrderDRowChangeEventHandler
        
    End Class
    
End Class

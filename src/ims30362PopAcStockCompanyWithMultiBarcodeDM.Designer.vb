'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30362PopAcStockCompanyWithMultiBarcodeDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims30362PopAcStockCompanyWithMultiBarcodeDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcStockCompanyWithMultiBarcode As Acvw_popAcStockCompanyWithMultiBarcodeDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcStockCompanyWithMultiBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcStockCompanyWithMultiBarcodeDataTable(ds.Tables("Acvw_popAcStockCompanyWithMultiBarcode")))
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
    Public ReadOnly Property Acvw_popAcStockCompanyWithMultiBarcode() As Acvw_popAcStockCompanyWithMultiBarcodeDataTable
        Get
            Return Me.tableAcvw_popAcStockCompanyWithMultiBarcode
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
        Dim cln As ims30362PopAcStockCompanyWithMultiBarcodeDM = CType(MyBase.Clone,ims30362PopAcStockCompanyWithMultiBarcodeDM)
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
            If (Not (ds.Tables("Acvw_popAcStockCompanyWithMultiBarcode")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcStockCompanyWithMultiBarcodeDataTable(ds.Tables("Acvw_popAcStockCompanyWithMultiBarcode")))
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
        Me.tableAcvw_popAcStockCompanyWithMultiBarcode = CType(MyBase.Tables("Acvw_popAcStockCompanyWithMultiBarcode"),Acvw_popAcStockCompanyWithMultiBarcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcStockCompanyWithMultiBarcode) Is Nothing) Then
                Me.tableAcvw_popAcStockCompanyWithMultiBarcode.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30362PopAcStockCompanyWithMultiBarcodeDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcStockCompanyWithMultiBarcode = New Acvw_popAcStockCompanyWithMultiBarcodeDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcStockCompanyWithMultiBarcode)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcStockCompanyWithMultiBarcode() As Boolean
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
        Dim ds As ims30362PopAcStockCompanyWithMultiBarcodeDM = New ims30362PopAcStockCompanyWithMultiBarcodeDM()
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
    Public Delegate Sub Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcStockCompanyWithMultiBarcodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcStockCompanyWithMultiBarcodeRow)
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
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
        
        Private columnAcTaxIDSupply As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchase As Global.System.Data.DataColumn
        
        Private columnStockIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnIsStockNotesAddToSales As Global.System.Data.DataColumn
        
        Private columnStockIsSerialNumber As Global.System.Data.DataColumn
        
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
        
        Private columnStockIsAutoBOM As Global.System.Data.DataColumn
        
        Private columnStockIsConsignIn As Global.System.Data.DataColumn
        
        Private columnStockIsActive As Global.System.Data.DataColumn
        
        Private columnStockIsOpenPrice As Global.System.Data.DataColumn
        
        Private columnStockPrice1 As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcStockGLPostingID As Global.System.Data.DataColumn
        
        Private columnAccountNoSales As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesReturn As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchase As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseReturn As Global.System.Data.DataColumn
        
        Private columnAccountDescSales As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesReturn As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchase As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseReturn As Global.System.Data.DataColumn
        
        Private columnBalanceQuantityAsCompany As Global.System.Data.DataColumn
        
        Private columnBalanceQuantityAsLocation As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchaseSST As Global.System.Data.DataColumn
        
        Private columnAcTariffID As Global.System.Data.DataColumn
        
        Private columnIsBarcodeMaster As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcStockCompanyWithMultiBarcode"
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
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockUOMRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockUOMRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockArticleNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockISBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDBaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDBaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDSupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDSupply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsGSTInclusive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockNotesAddToSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockNotesAddToSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsSerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDescBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsAutoBOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsAutoBOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsConsignInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsConsignIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsOpenPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsOpenPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGLPostingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGLPostingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSalesReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoPurchaseReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoPurchaseReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSalesReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescPurchaseReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescPurchaseReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BalanceQuantityAsCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceQuantityAsCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BalanceQuantityAsLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceQuantityAsLocation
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
        Public ReadOnly Property AcTaxIDSupplySSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDSupplySST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDPurchaseSSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDPurchaseSST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTariffIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTariffID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsBarcodeMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBarcodeMaster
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcStockCompanyWithMultiBarcodeRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcStockCompanyWithMultiBarcodeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcStockCompanyWithMultiBarcodeRowChanging As Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcStockCompanyWithMultiBarcodeRowChanged As Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcStockCompanyWithMultiBarcodeRowDeleting As Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcStockCompanyWithMultiBarcodeRowDeleted As Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcStockCompanyWithMultiBarcodeRow(ByVal row As Acvw_popAcStockCompanyWithMultiBarcodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcStockCompanyWithMultiBarcodeRow(ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal StockDescription1 As String, ByVal StockDescription2 As String, ByVal StockUOMRate As Decimal, ByVal StockBarcode As String, ByVal AcStockBrandID As String, ByVal AcStockCategoryID As String, ByVal AcStockGroupID As String, ByVal AcStockColorID As String, ByVal AcStockSizeID As String, ByVal AcStockUDGroup1ID As String, ByVal AcStockUDGroup2ID As String, ByVal AcStockUDGroup3ID As String, ByVal StockArticleNo As String, ByVal StockISBN As String, ByVal AcStockUOMIDBaseID As String, ByVal AcTaxIDSupply As String, ByVal AcTaxIDPurchase As String, ByVal StockIsGSTInclusive As String, ByVal IsStockNotesAddToSales As String, ByVal StockIsSerialNumber As String, ByVal AcStockUOMDesc As String, ByVal AcStockUOMDescBase As String, ByVal AcStockBrandDesc As String, ByVal AcStockCategoryDesc As String, ByVal AcStockGroupDesc As String, ByVal AcStockColorDesc As String, ByVal AcStockSizeDesc As String, ByVal AcStockUDGroup1Desc As String, ByVal AcStockUDGroup2Desc As String, ByVal AcStockUDGroup3Desc As String, ByVal StockIsAutoBOM As String, ByVal StockIsConsignIn As String, ByVal StockIsActive As String, ByVal StockIsOpenPrice As String, ByVal StockPrice1 As Decimal, ByVal AcCompanyName As String, ByVal AcStockGLPostingID As String, ByVal AccountNoSales As String, ByVal AccountNoSalesReturn As String, ByVal AccountNoPurchase As String, ByVal AccountNoPurchaseReturn As String, ByVal AccountDescSales As String, ByVal AccountDescSalesReturn As String, ByVal AccountDescPurchase As String, ByVal AccountDescPurchaseReturn As String, ByVal BalanceQuantityAsCompany As Decimal, ByVal BalanceQuantityAsLocation As Decimal, ByVal AcLocationID As String, ByVal AcTaxIDSupplySST As String, ByVal AcTaxIDPurchaseSST As String, ByVal AcTariffID As String, ByVal IsBarcodeMaster As String) As Acvw_popAcStockCompanyWithMultiBarcodeRow
            Dim rowAcvw_popAcStockCompanyWithMultiBarcodeRow As Acvw_popAcStockCompanyWithMultiBarcodeRow = CType(Me.NewRow,Acvw_popAcStockCompanyWithMultiBarcodeRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanyID, AcStockID, AcStockUOMID, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcTaxIDSupply, AcTaxIDPurchase, StockIsGSTInclusive, IsStockNotesAddToSales, StockIsSerialNumber, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockIsAutoBOM, StockIsConsignIn, StockIsActive, StockIsOpenPrice, StockPrice1, AcCompanyName, AcStockGLPostingID, AccountNoSales, AccountNoSalesReturn, AccountNoPurchase, AccountNoPurchaseReturn, AccountDescSales, AccountDescSalesReturn, AccountDescPurchase, AccountDescPurchaseReturn, BalanceQuantityAsCompany, BalanceQuantityAsLocation, AcLocationID, AcTaxIDSupplySST, AcTaxIDPurchaseSST, AcTariffID, IsBarcodeMaster}
            rowAcvw_popAcStockCompanyWithMultiBarcodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcStockCompanyWithMultiBarcodeRow)
            Return rowAcvw_popAcStockCompanyWithMultiBarcodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcStockCompanyWithMultiBarcodeDataTable = CType(MyBase.Clone,Acvw_popAcStockCompanyWithMultiBarcodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcStockCompanyWithMultiBarcodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnStockDescription2 = MyBase.Columns("StockDescription2")
            Me.columnStockUOMRate = MyBase.Columns("StockUOMRate")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnAcStockBrandID = MyBase.Columns("AcStockBrandID")
            Me.columnAcStockCategoryID = MyBase.Columns("AcStockCategoryID")
            Me.columnAcStockGroupID = MyBase.Columns("AcStockGroupID")
            Me.columnAcStockColorID = MyBase.Columns("AcStockColorID")
            Me.columnAcStockSizeID = MyBase.Columns("AcStockSizeID")
            Me.columnAcStockUDGroup1ID = MyBase.Columns("AcStockUDGroup1ID")
            Me.columnAcStockUDGroup2ID = MyBase.Columns("AcStockUDGroup2ID")
            Me.columnAcStockUDGroup3ID = MyBase.Columns("AcStockUDGroup3ID")
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
            Me.columnStockISBN = MyBase.Columns("StockISBN")
            Me.columnAcStockUOMIDBaseID = MyBase.Columns("AcStockUOMIDBaseID")
            Me.columnAcTaxIDSupply = MyBase.Columns("AcTaxIDSupply")
            Me.columnAcTaxIDPurchase = MyBase.Columns("AcTaxIDPurchase")
            Me.columnStockIsGSTInclusive = MyBase.Columns("StockIsGSTInclusive")
            Me.columnIsStockNotesAddToSales = MyBase.Columns("IsStockNotesAddToSales")
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnAcStockUOMDesc = MyBase.Columns("AcStockUOMDesc")
            Me.columnAcStockUOMDescBase = MyBase.Columns("AcStockUOMDescBase")
            Me.columnAcStockBrandDesc = MyBase.Columns("AcStockBrandDesc")
            Me.columnAcStockCategoryDesc = MyBase.Columns("AcStockCategoryDesc")
            Me.columnAcStockGroupDesc = MyBase.Columns("AcStockGroupDesc")
            Me.columnAcStockColorDesc = MyBase.Columns("AcStockColorDesc")
            Me.columnAcStockSizeDesc = MyBase.Columns("AcStockSizeDesc")
            Me.columnAcStockUDGroup1Desc = MyBase.Columns("AcStockUDGroup1Desc")
            Me.columnAcStockUDGroup2Desc = MyBase.Columns("AcStockUDGroup2Desc")
            Me.columnAcStockUDGroup3Desc = MyBase.Columns("AcStockUDGroup3Desc")
            Me.columnStockIsAutoBOM = MyBase.Columns("StockIsAutoBOM")
            Me.columnStockIsConsignIn = MyBase.Columns("StockIsConsignIn")
            Me.columnStockIsActive = MyBase.Columns("StockIsActive")
            Me.columnStockIsOpenPrice = MyBase.Columns("StockIsOpenPrice")
            Me.columnStockPrice1 = MyBase.Columns("StockPrice1")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcStockGLPostingID = MyBase.Columns("AcStockGLPostingID")
            Me.columnAccountNoSales = MyBase.Columns("AccountNoSales")
            Me.columnAccountNoSalesReturn = MyBase.Columns("AccountNoSalesReturn")
            Me.columnAccountNoPurchase = MyBase.Columns("AccountNoPurchase")
            Me.columnAccountNoPurchaseReturn = MyBase.Columns("AccountNoPurchaseReturn")
            Me.columnAccountDescSales = MyBase.Columns("AccountDescSales")
            Me.columnAccountDescSalesReturn = MyBase.Columns("AccountDescSalesReturn")
            Me.columnAccountDescPurchase = MyBase.Columns("AccountDescPurchase")
            Me.columnAccountDescPurchaseReturn = MyBase.Columns("AccountDescPurchaseReturn")
            Me.columnBalanceQuantityAsCompany = MyBase.Columns("BalanceQuantityAsCompany")
            Me.columnBalanceQuantityAsLocation = MyBase.Columns("BalanceQuantityAsLocation")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcTaxIDSupplySST = MyBase.Columns("AcTaxIDSupplySST")
            Me.columnAcTaxIDPurchaseSST = MyBase.Columns("AcTaxIDPurchaseSST")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
            Me.columnIsBarcodeMaster = MyBase.Columns("IsBarcodeMaster")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockDescription2 = New Global.System.Data.DataColumn("StockDescription2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription2)
            Me.columnStockUOMRate = New Global.System.Data.DataColumn("StockUOMRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockUOMRate)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnAcStockBrandID = New Global.System.Data.DataColumn("AcStockBrandID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandID)
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
            Me.columnAcStockGroupID = New Global.System.Data.DataColumn("AcStockGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupID)
            Me.columnAcStockColorID = New Global.System.Data.DataColumn("AcStockColorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorID)
            Me.columnAcStockSizeID = New Global.System.Data.DataColumn("AcStockSizeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeID)
            Me.columnAcStockUDGroup1ID = New Global.System.Data.DataColumn("AcStockUDGroup1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1ID)
            Me.columnAcStockUDGroup2ID = New Global.System.Data.DataColumn("AcStockUDGroup2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2ID)
            Me.columnAcStockUDGroup3ID = New Global.System.Data.DataColumn("AcStockUDGroup3ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3ID)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            Me.columnStockISBN = New Global.System.Data.DataColumn("StockISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockISBN)
            Me.columnAcStockUOMIDBaseID = New Global.System.Data.DataColumn("AcStockUOMIDBaseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDBaseID)
            Me.columnAcTaxIDSupply = New Global.System.Data.DataColumn("AcTaxIDSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupply)
            Me.columnAcTaxIDPurchase = New Global.System.Data.DataColumn("AcTaxIDPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchase)
            Me.columnStockIsGSTInclusive = New Global.System.Data.DataColumn("StockIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsGSTInclusive)
            Me.columnIsStockNotesAddToSales = New Global.System.Data.DataColumn("IsStockNotesAddToSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockNotesAddToSales)
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnAcStockUOMDesc = New Global.System.Data.DataColumn("AcStockUOMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDesc)
            Me.columnAcStockUOMDescBase = New Global.System.Data.DataColumn("AcStockUOMDescBase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDescBase)
            Me.columnAcStockBrandDesc = New Global.System.Data.DataColumn("AcStockBrandDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandDesc)
            Me.columnAcStockCategoryDesc = New Global.System.Data.DataColumn("AcStockCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryDesc)
            Me.columnAcStockGroupDesc = New Global.System.Data.DataColumn("AcStockGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupDesc)
            Me.columnAcStockColorDesc = New Global.System.Data.DataColumn("AcStockColorDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorDesc)
            Me.columnAcStockSizeDesc = New Global.System.Data.DataColumn("AcStockSizeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeDesc)
            Me.columnAcStockUDGroup1Desc = New Global.System.Data.DataColumn("AcStockUDGroup1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1Desc)
            Me.columnAcStockUDGroup2Desc = New Global.System.Data.DataColumn("AcStockUDGroup2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2Desc)
            Me.columnAcStockUDGroup3Desc = New Global.System.Data.DataColumn("AcStockUDGroup3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3Desc)
            Me.columnStockIsAutoBOM = New Global.System.Data.DataColumn("StockIsAutoBOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsAutoBOM)
            Me.columnStockIsConsignIn = New Global.System.Data.DataColumn("StockIsConsignIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsConsignIn)
            Me.columnStockIsActive = New Global.System.Data.DataColumn("StockIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsActive)
            Me.columnStockIsOpenPrice = New Global.System.Data.DataColumn("StockIsOpenPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsOpenPrice)
            Me.columnStockPrice1 = New Global.System.Data.DataColumn("StockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice1)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcStockGLPostingID = New Global.System.Data.DataColumn("AcStockGLPostingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGLPostingID)
            Me.columnAccountNoSales = New Global.System.Data.DataColumn("AccountNoSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSales)
            Me.columnAccountNoSalesReturn = New Global.System.Data.DataColumn("AccountNoSalesReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesReturn)
            Me.columnAccountNoPurchase = New Global.System.Data.DataColumn("AccountNoPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchase)
            Me.columnAccountNoPurchaseReturn = New Global.System.Data.DataColumn("AccountNoPurchaseReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchaseReturn)
            Me.columnAccountDescSales = New Global.System.Data.DataColumn("AccountDescSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSales)
            Me.columnAccountDescSalesReturn = New Global.System.Data.DataColumn("AccountDescSalesReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesReturn)
            Me.columnAccountDescPurchase = New Global.System.Data.DataColumn("AccountDescPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchase)
            Me.columnAccountDescPurchaseReturn = New Global.System.Data.DataColumn("AccountDescPurchaseReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchaseReturn)
            Me.columnBalanceQuantityAsCompany = New Global.System.Data.DataColumn("BalanceQuantityAsCompany", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceQuantityAsCompany)
            Me.columnBalanceQuantityAsLocation = New Global.System.Data.DataColumn("BalanceQuantityAsLocation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceQuantityAsLocation)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcTaxIDSupplySST = New Global.System.Data.DataColumn("AcTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplySST)
            Me.columnAcTaxIDPurchaseSST = New Global.System.Data.DataColumn("AcTaxIDPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchaseSST)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnIsBarcodeMaster = New Global.System.Data.DataColumn("IsBarcodeMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBarcodeMaster)
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockDescription1.AllowDBNull = false
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockDescription2.MaxLength = 100
            Me.columnStockBarcode.AllowDBNull = false
            Me.columnStockBarcode.MaxLength = 40
            Me.columnAcStockBrandID.AllowDBNull = false
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockCategoryID.AllowDBNull = false
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockGroupID.AllowDBNull = false
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockColorID.AllowDBNull = false
            Me.columnAcStockColorID.MaxLength = 20
            Me.columnAcStockSizeID.AllowDBNull = false
            Me.columnAcStockSizeID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.AllowDBNull = false
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.AllowDBNull = false
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.AllowDBNull = false
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnStockArticleNo.AllowDBNull = false
            Me.columnStockArticleNo.MaxLength = 40
            Me.columnStockISBN.MaxLength = 30
            Me.columnAcStockUOMIDBaseID.AllowDBNull = false
            Me.columnAcStockUOMIDBaseID.MaxLength = 20
            Me.columnAcTaxIDSupply.AllowDBNull = false
            Me.columnAcTaxIDSupply.MaxLength = 20
            Me.columnAcTaxIDPurchase.AllowDBNull = false
            Me.columnAcTaxIDPurchase.MaxLength = 20
            Me.columnStockIsGSTInclusive.AllowDBNull = false
            Me.columnStockIsGSTInclusive.MaxLength = 1
            Me.columnIsStockNotesAddToSales.AllowDBNull = false
            Me.columnIsStockNotesAddToSales.MaxLength = 1
            Me.columnStockIsSerialNumber.AllowDBNull = false
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnAcStockUOMDesc.AllowDBNull = false
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockUOMDescBase.AllowDBNull = false
            Me.columnAcStockUOMDescBase.MaxLength = 100
            Me.columnAcStockBrandDesc.AllowDBNull = false
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.AllowDBNull = false
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.AllowDBNull = false
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockColorDesc.AllowDBNull = false
            Me.columnAcStockColorDesc.MaxLength = 100
            Me.columnAcStockSizeDesc.AllowDBNull = false
            Me.columnAcStockSizeDesc.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.AllowDBNull = false
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.AllowDBNull = false
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.AllowDBNull = false
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnStockIsAutoBOM.AllowDBNull = false
            Me.columnStockIsAutoBOM.MaxLength = 1
            Me.columnStockIsConsignIn.AllowDBNull = false
            Me.columnStockIsConsignIn.MaxLength = 1
            Me.columnStockIsActive.AllowDBNull = false
            Me.columnStockIsActive.MaxLength = 1
            Me.columnStockIsOpenPrice.AllowDBNull = false
            Me.columnStockIsOpenPrice.MaxLength = 1
            Me.columnStockPrice1.AllowDBNull = false
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcStockGLPostingID.MaxLength = 20
            Me.columnAccountNoSales.MaxLength = 20
            Me.columnAccountNoSalesReturn.MaxLength = 20
            Me.columnAccountNoPurchase.MaxLength = 20
            Me.columnAccountNoPurchaseReturn.MaxLength = 20
            Me.columnAccountDescSales.MaxLength = 100
            Me.columnAccountDescSalesReturn.MaxLength = 100
            Me.columnAccountDescPurchase.MaxLength = 100
            Me.columnAccountDescPurchaseReturn.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcTaxIDSupplySST.AllowDBNull = false
            Me.columnAcTaxIDSupplySST.MaxLength = 20
            Me.columnAcTaxIDPurchaseSST.AllowDBNull = false
            Me.columnAcTaxIDPurchaseSST.MaxLength = 20
            Me.columnAcTariffID.AllowDBNull = false
            Me.columnAcTariffID.MaxLength = 20
            Me.columnIsBarcodeMaster.AllowDBNull = false
            Me.columnIsBarcodeMaster.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcStockCompanyWithMultiBarcodeRow() As Acvw_popAcStockCompanyWithMultiBarcodeRow
            Return CType(Me.NewRow,Acvw_popAcStockCompanyWithMultiBarcodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcStockCompanyWithMultiBarcodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcStockCompanyWithMultiBarcodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcStockCompanyWithMultiBarcodeRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockCompanyWithMultiBarcodeRowChanged(Me, New Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEvent(CType(e.Row,Acvw_popAcStockCompanyWithMultiBarcodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcStockCompanyWithMultiBarcodeRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockCompanyWithMultiBarcodeRowChanging(Me, New Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEvent(CType(e.Row,Acvw_popAcStockCompanyWithMultiBarcodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcStockCompanyWithMultiBarcodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockCompanyWithMultiBarcodeRowDeleted(Me, New Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEvent(CType(e.Row,Acvw_popAcStockCompanyWithMultiBarcodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcStockCompanyWithMultiBarcodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcStockCompanyWithMultiBarcodeRowDeleting(Me, New Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEvent(CType(e.Row,Acvw_popAcStockCompanyWithMultiBarcodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcStockCompanyWithMultiBarcodeRow(ByVal row As Acvw_popAcStockCompanyWithMultiBarcodeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims30362PopAcStockCompanyWithMultiBarcodeDM = New ims30362PopAcStockCompanyWithMultiBarcodeDM()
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
            attribute2.FixedValue = "Acvw_popAcStockCompanyWithMultiBarcodeDataTable"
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
    Public Class Acvw_popAcStockCompanyWithMultiBarcodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcStockCompanyWithMultiBarcode As Acvw_popAcStockCompanyWithMultiBarcodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcStockCompanyWithMultiBarcode = CType(Me.Table,Acvw_popAcStockCompanyWithMultiBarcodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockDescription1Column),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'Acvw_popAcStockCompanyWithMultiB"& _ 
                            "arcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockUOMRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'Acvw_popAcStockCompanyWithMultiBarco"& _ 
                            "de' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockUOMRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockBrandIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockCategoryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockColorIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockSizeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup1IDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2ID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup2IDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3ID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup3IDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockArticleNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockISBN' in table 'Acvw_popAcStockCompanyWithMultiBarcode' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDBaseID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMIDBaseIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMIDBaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupply() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDSupplyColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDSupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchase() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockNotesAddToSales() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.IsStockNotesAddToSalesColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.IsStockNotesAddToSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsSerialNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDescBase() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMDescBaseColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUOMDescBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockBrandDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockCategoryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockColorDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockSizeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup1DescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup2DescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup3DescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsAutoBOM() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsAutoBOMColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsAutoBOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsConsignIn() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsConsignInColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsConsignInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsActive() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsOpenPrice() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsOpenPriceColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockIsOpenPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice1() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGLPostingID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGLPostingIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGLPostingID' in table 'Acvw_popAcStockCompanyWithMultiB"& _ 
                            "arcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGLPostingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoSales' in table 'Acvw_popAcStockCompanyWithMultiBarc"& _ 
                            "ode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoSalesReturn' in table 'Acvw_popAcStockCompanyWithMult"& _ 
                            "iBarcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchase' in table 'Acvw_popAcStockCompanyWithMultiB"& _ 
                            "arcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchaseReturn' in table 'Acvw_popAcStockCompanyWith"& _ 
                            "MultiBarcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSales' in table 'Acvw_popAcStockCompanyWithMultiBa"& _ 
                            "rcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesReturn' in table 'Acvw_popAcStockCompanyWithMu"& _ 
                            "ltiBarcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchase' in table 'Acvw_popAcStockCompanyWithMultiB"& _ 
                            "arcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseReturn' in table 'Acvw_popAcStockCompanyWith"& _ 
                            "MultiBarcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BalanceQuantityAsCompany() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsCompanyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceQuantityAsCompany' in table 'Acvw_popAcStockCompanyWit"& _ 
                            "hMultiBarcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BalanceQuantityAsLocation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsLocationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceQuantityAsLocation' in table 'Acvw_popAcStockCompanyWit"& _ 
                            "hMultiBarcode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupplySST() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDSupplySSTColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDSupplySSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchaseSST() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDPurchaseSSTColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTaxIDPurchaseSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTariffIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcTariffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsBarcodeMaster() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.IsBarcodeMasterColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.IsBarcodeMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockDescription2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription2Null()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockDescription2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockUOMRateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockUOMRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockUOMRateNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockUOMRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockISBNNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockISBNNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.StockISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockGLPostingIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGLPostingIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockGLPostingIDNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AcStockGLPostingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNoSalesNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNoSalesNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNoSalesReturnNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNoSalesReturnNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoSalesReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNoPurchaseNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNoPurchaseNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNoPurchaseReturnNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNoPurchaseReturnNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountNoPurchaseReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescSalesNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescSalesNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescSalesReturnNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescSalesReturnNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescSalesReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescPurchaseNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescPurchaseNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountDescPurchaseReturnNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountDescPurchaseReturnNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.AccountDescPurchaseReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBalanceQuantityAsCompanyNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBalanceQuantityAsCompanyNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBalanceQuantityAsLocationNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBalanceQuantityAsLocationNull()
            Me(Me.tableAcvw_popAcStockCompanyWithMultiBarcode.BalanceQuantityAsLocationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcStockCompanyWithMultiBarcodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcStockCompanyWithMultiBarcodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcStockCompanyWithMultiBarcodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcStockCompanyWithMultiBarcodeRow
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

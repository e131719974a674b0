Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21570AcStockPriceUpdaterDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcStockPriceUpdaterD As AcStockPriceUpdaterDDataTable
    
    Private tableAcStockPriceUpdaterFile As AcStockPriceUpdaterFileDataTable
    
    Private tableAcStockPriceUpdaterM As AcStockPriceUpdaterMDataTable
    
    Private tableAcStockPriceUpdaterLocationAs As AcStockPriceUpdaterLocationAsDataTable
    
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
            If (Not (ds.Tables("AcStockPriceUpdaterD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterDDataTable(ds.Tables("AcStockPriceUpdaterD")))
            End If
            If (Not (ds.Tables("AcStockPriceUpdaterFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterFileDataTable(ds.Tables("AcStockPriceUpdaterFile")))
            End If
            If (Not (ds.Tables("AcStockPriceUpdaterM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterMDataTable(ds.Tables("AcStockPriceUpdaterM")))
            End If
            If (Not (ds.Tables("AcStockPriceUpdaterLocationAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterLocationAsDataTable(ds.Tables("AcStockPriceUpdaterLocationAs")))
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
    Public ReadOnly Property AcStockPriceUpdaterD() As AcStockPriceUpdaterDDataTable
        Get
            Return Me.tableAcStockPriceUpdaterD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockPriceUpdaterFile() As AcStockPriceUpdaterFileDataTable
        Get
            Return Me.tableAcStockPriceUpdaterFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockPriceUpdaterM() As AcStockPriceUpdaterMDataTable
        Get
            Return Me.tableAcStockPriceUpdaterM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockPriceUpdaterLocationAs() As AcStockPriceUpdaterLocationAsDataTable
        Get
            Return Me.tableAcStockPriceUpdaterLocationAs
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
        Dim cln As ims21570AcStockPriceUpdaterDM = CType(MyBase.Clone,ims21570AcStockPriceUpdaterDM)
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
            If (Not (ds.Tables("AcStockPriceUpdaterD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterDDataTable(ds.Tables("AcStockPriceUpdaterD")))
            End If
            If (Not (ds.Tables("AcStockPriceUpdaterFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterFileDataTable(ds.Tables("AcStockPriceUpdaterFile")))
            End If
            If (Not (ds.Tables("AcStockPriceUpdaterM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterMDataTable(ds.Tables("AcStockPriceUpdaterM")))
            End If
            If (Not (ds.Tables("AcStockPriceUpdaterLocationAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockPriceUpdaterLocationAsDataTable(ds.Tables("AcStockPriceUpdaterLocationAs")))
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
        Me.tableAcStockPriceUpdaterD = CType(MyBase.Tables("AcStockPriceUpdaterD"),AcStockPriceUpdaterDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockPriceUpdaterD) Is Nothing) Then
                Me.tableAcStockPriceUpdaterD.InitVars
            End If
        End If
        Me.tableAcStockPriceUpdaterFile = CType(MyBase.Tables("AcStockPriceUpdaterFile"),AcStockPriceUpdaterFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockPriceUpdaterFile) Is Nothing) Then
                Me.tableAcStockPriceUpdaterFile.InitVars
            End If
        End If
        Me.tableAcStockPriceUpdaterM = CType(MyBase.Tables("AcStockPriceUpdaterM"),AcStockPriceUpdaterMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockPriceUpdaterM) Is Nothing) Then
                Me.tableAcStockPriceUpdaterM.InitVars
            End If
        End If
        Me.tableAcStockPriceUpdaterLocationAs = CType(MyBase.Tables("AcStockPriceUpdaterLocationAs"),AcStockPriceUpdaterLocationAsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockPriceUpdaterLocationAs) Is Nothing) Then
                Me.tableAcStockPriceUpdaterLocationAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21570AcStockPriceUpdaterDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcStockPriceUpdaterD = New AcStockPriceUpdaterDDataTable()
        MyBase.Tables.Add(Me.tableAcStockPriceUpdaterD)
        Me.tableAcStockPriceUpdaterFile = New AcStockPriceUpdaterFileDataTable()
        MyBase.Tables.Add(Me.tableAcStockPriceUpdaterFile)
        Me.tableAcStockPriceUpdaterM = New AcStockPriceUpdaterMDataTable()
        MyBase.Tables.Add(Me.tableAcStockPriceUpdaterM)
        Me.tableAcStockPriceUpdaterLocationAs = New AcStockPriceUpdaterLocationAsDataTable()
        MyBase.Tables.Add(Me.tableAcStockPriceUpdaterLocationAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockPriceUpdaterD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockPriceUpdaterFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockPriceUpdaterM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockPriceUpdaterLocationAs() As Boolean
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
        Dim ds As ims21570AcStockPriceUpdaterDM = New ims21570AcStockPriceUpdaterDM()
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
    Partial Public Class AcStockPriceUpdaterDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceUpdaterDRow)
        
        Private columnAcStockPriceUpdaterDID As Global.System.Data.DataColumn
        
        Private columnAcStockPriceUpdaterMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnOldStockPrice1 As Global.System.Data.DataColumn
        
        Private columnOldStockPrice2 As Global.System.Data.DataColumn
        
        Private columnOldStockPrice3 As Global.System.Data.DataColumn
        
        Private columnOldStockPrice4 As Global.System.Data.DataColumn
        
        Private columnOldStockPrice5 As Global.System.Data.DataColumn
        
        Private columnNewStockPrice1 As Global.System.Data.DataColumn
        
        Private columnNewStockPrice2 As Global.System.Data.DataColumn
        
        Private columnNewStockPrice3 As Global.System.Data.DataColumn
        
        Private columnNewStockPrice4 As Global.System.Data.DataColumn
        
        Private columnNewStockPrice5 As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnItemRemark2 As Global.System.Data.DataColumn
        
        Private columnItemRemark3 As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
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
        
        Private columnOldStockIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnOldStockPrice2IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnOldStockPrice3IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnOldStockPrice4IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnOldStockPrice5IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnNewStockIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnNewStockPrice2IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnNewStockPrice3IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnNewStockPrice4IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnNewStockPrice5IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnOldTaxIDSupply As Global.System.Data.DataColumn
        
        Private columnOldTaxIDPurchase As Global.System.Data.DataColumn
        
        Private columnNewTaxIDSupply As Global.System.Data.DataColumn
        
        Private columnNewTaxIDPurchase As Global.System.Data.DataColumn
        
        Private columnOldTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnOldTaxIDPurchaseSST As Global.System.Data.DataColumn
        
        Private columnNewTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnNewTaxIDPurchaseSST As Global.System.Data.DataColumn
        
        Private columnOldPriceSellAlertLevelMinValue As Global.System.Data.DataColumn
        
        Private columnNewPriceSellAlertLevelMinValue As Global.System.Data.DataColumn
        
        Private columnOldPriceSellAlertLevelMaxValue As Global.System.Data.DataColumn
        
        Private columnNewPriceSellAlertLevelMaxValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStockPriceUpdaterD"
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
        Public ReadOnly Property AcStockPriceUpdaterDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockPriceUpdaterDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockPriceUpdaterMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockPriceUpdaterMID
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
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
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
        Public ReadOnly Property OldStockPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldStockPrice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldStockPrice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldStockPrice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldStockPrice5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewStockPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewStockPrice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewStockPrice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewStockPrice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice4
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockPriceUpdaterDRowChanging As AcStockPriceUpdaterDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockPriceUpdaterDRowChanged As AcStockPriceUpdaterDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockPriceUpdaterDRowDeleting As AcStockPriceUpdaterDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockPriceUpdaterDRowDeleted As AcStockPriceUpdaterDRowChangeEventHandler
        
    End Class
    
End Class

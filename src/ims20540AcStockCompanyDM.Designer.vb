Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20540AcStockCompanyDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20540AcStockCompanyDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_AcStockCompany As Acvw_AcStockCompanyDataTable
    
    Private tableAcStockMeterReading As AcStockMeterReadingDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Acvw_AcStockCompany")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_AcStockCompanyDataTable(ds.Tables("Acvw_AcStockCompany")))
            End If
            If (Not (ds.Tables("AcStockMeterReading")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockMeterReadingDataTable(ds.Tables("AcStockMeterReading")))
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
    Public ReadOnly Property Acvw_AcStockCompany() As Acvw_AcStockCompanyDataTable
        Get
            Return Me.tableAcvw_AcStockCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockMeterReading() As AcStockMeterReadingDataTable
        Get
            Return Me.tableAcStockMeterReading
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
        Dim cln As ims20540AcStockCompanyDM = CType(MyBase.Clone,ims20540AcStockCompanyDM)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Acvw_AcStockCompany")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_AcStockCompanyDataTable(ds.Tables("Acvw_AcStockCompany")))
            End If
            If (Not (ds.Tables("AcStockMeterReading")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockMeterReadingDataTable(ds.Tables("AcStockMeterReading")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableAcvw_AcStockCompany = CType(MyBase.Tables("Acvw_AcStockCompany"),Acvw_AcStockCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_AcStockCompany) Is Nothing) Then
                Me.tableAcvw_AcStockCompany.InitVars
            End If
        End If
        Me.tableAcStockMeterReading = CType(MyBase.Tables("AcStockMeterReading"),AcStockMeterReadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockMeterReading) Is Nothing) Then
                Me.tableAcStockMeterReading.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20540AcStockCompanyDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_AcStockCompany = New Acvw_AcStockCompanyDataTable
        MyBase.Tables.Add(Me.tableAcvw_AcStockCompany)
        Me.tableAcStockMeterReading = New AcStockMeterReadingDataTable
        MyBase.Tables.Add(Me.tableAcStockMeterReading)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_AcStockCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockMeterReading() As Boolean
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
        Dim ds As ims20540AcStockCompanyDM = New ims20540AcStockCompanyDM
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class Acvw_AcStockCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcStockCompanyRow)
        
        Private columnAcStockCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockDescription2 As Global.System.Data.DataColumn
        
        Private columnStockGovernmentTaxRate As Global.System.Data.DataColumn
        
        Private columnStockNotes As Global.System.Data.DataColumn
        
        Private columnStockUOMRate As Global.System.Data.DataColumn
        
        Private columnStockCost As Global.System.Data.DataColumn
        
        Private columnStockPrice1 As Global.System.Data.DataColumn
        
        Private columnStockPrice2 As Global.System.Data.DataColumn
        
        Private columnStockPrice3 As Global.System.Data.DataColumn
        
        Private columnStockPrice4 As Global.System.Data.DataColumn
        
        Private columnStockPrice5 As Global.System.Data.DataColumn
        
        Private columnAcCostingMethodID As Global.System.Data.DataColumn
        
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        Private columnAcStockColorID As Global.System.Data.DataColumn
        
        Private columnAcStockSizeID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        Private columnStockIsNotAllowDiscount As Global.System.Data.DataColumn
        
        Private columnStockIsActive As Global.System.Data.DataColumn
        
        Private columnStockIsOpenPrice As Global.System.Data.DataColumn
        
        Private columnStockIsWeightItem As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnStockArticleNo As Global.System.Data.DataColumn
        
        Private columnPriceSellAlertLevelMinValue As Global.System.Data.DataColumn
        
        Private columnPriceSellAlertLevelMaxValue As Global.System.Data.DataColumn
        
        Private columnPricePurchaseAlertLevelMinValue As Global.System.Data.DataColumn
        
        Private columnPricePurchaseAlertLevelMaxValue As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnSell As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnPurchase As Global.System.Data.DataColumn
        
        Private columnQuantityMinimumLevel As Global.System.Data.DataColumn
        
        Private columnQuantityMaximumLevel As Global.System.Data.DataColumn
        
        Private columnQuantityReorderLevel As Global.System.Data.DataColumn
        
        Private columnQuantityReoderDefaultValue As Global.System.Data.DataColumn
        
        Private columnQuantityNormalLevel As Global.System.Data.DataColumn
        
        Private columnIsEnablePriceSellAlertLevelMin As Global.System.Data.DataColumn
        
        Private columnIsEnablePriceSellAlertLevelMax As Global.System.Data.DataColumn
        
        Private columnIsEnablePricePurchaseAlertLevelMin As Global.System.Data.DataColumn
        
        Private columnIsEnablePricePurchaseAlertLevelMax As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSell As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnPurchase As Global.System.Data.DataColumn
        
        Private columnStockIsAutoBOM As Global.System.Data.DataColumn
        
        Private columnStockIsConsignIn As Global.System.Data.DataColumn
        
        Private columnStockISBN As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDBaseID As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupply As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchase As Global.System.Data.DataColumn
        
        Private columnStockIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnIsEnableServiceCharge As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDescBase As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        Private columnAcStockBrandDesc As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockColorDesc As Global.System.Data.DataColumn
        
        Private columnAcStockGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockSizeDesc As Global.System.Data.DataColumn
        
        Private columnAcCostingMethodDesc As Global.System.Data.DataColumn
        
        Private columnAcTaxDescSupply As Global.System.Data.DataColumn
        
        Private columnAcTaxDescPurchase As Global.System.Data.DataColumn
        
        Private columnAcStockGLPostingID As Global.System.Data.DataColumn
        
        Private columnAcStockGLPostingDesc As Global.System.Data.DataColumn
        
        Private columnAccountNoSales As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesReturn As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchase As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseReturn As Global.System.Data.DataColumn
        
        Private columnAccountDescSales As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesReturn As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchase As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseReturn As Global.System.Data.DataColumn
        
        Private columnStockRootUomCost As Global.System.Data.DataColumn
        
        Private columnStockRootUomRate As Global.System.Data.DataColumn
        
        Private columnStockBalanceQuantity As Global.System.Data.DataColumn
        
        Private columnStockReferenceCost As Global.System.Data.DataColumn
        
        Private columnAcStockTypeID As Global.System.Data.DataColumn
        
        Private columnStockPrice2IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockPrice3IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockPrice4IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnStockPrice5IsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnIsStockNotesAddToSales As Global.System.Data.DataColumn
        
        Private columnStockIsOpenQuantity As Global.System.Data.DataColumn
        
        Private columnStockIsSerialNumber As Global.System.Data.DataColumn
        
        Private columnCommissionByAmountStockPrice1 As Global.System.Data.DataColumn
        
        Private columnCommissionByAmountStockPrice2 As Global.System.Data.DataColumn
        
        Private columnCommissionByAmountStockPrice3 As Global.System.Data.DataColumn
        
        Private columnCommissionByAmountStockPrice4 As Global.System.Data.DataColumn
        
        Private columnCommissionByAmountStockPrice5 As Global.System.Data.DataColumn
        
        Private columnCommissionByPercentStockPrice1 As Global.System.Data.DataColumn
        
        Private columnCommissionByPercentStockPrice2 As Global.System.Data.DataColumn
        
        Private columnCommissionByPercentStockPrice3 As Global.System.Data.DataColumn
        
        Private columnCommissionByPercentStockPrice4 As Global.System.Data.DataColumn
        
        Private columnCommissionByPercentStockPrice5 As Global.System.Data.DataColumn
        
        Private columnStockPriceMarkupByPercent As Global.System.Data.DataColumn
        
        Private columnStockPrice1ProfitMarginPercent As Global.System.Data.DataColumn
        
        Private columnStockPrice2ProfitMarginPercent As Global.System.Data.DataColumn
        
        Private columnStockPrice3ProfitMarginPercent As Global.System.Data.DataColumn
        
        Private columnStockPrice4ProfitMarginPercent As Global.System.Data.DataColumn
        
        Private columnStockPrice5ProfitMarginPercent As Global.System.Data.DataColumn
        
        Private columnStockPriceMarkupOption As Global.System.Data.DataColumn
        
        Private columnStockDimensionHeight As Global.System.Data.DataColumn
        
        Private columnStockDimensionWidth As Global.System.Data.DataColumn
        
        Private columnStockDimensionLength As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDDimension As Global.System.Data.DataColumn
        
        Private columnStockWeight As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeight As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeighingType As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnStockExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseDiscount As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnAcTaxDescSupplySST As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchaseSST As Global.System.Data.DataColumn
        
        Private columnAcTaxDescPurchaseSST As Global.System.Data.DataColumn
        
        Private columnAcTariffID As Global.System.Data.DataColumn
        
        Private columnAcTariffDesc As Global.System.Data.DataColumn
        
        Private columnIsStockNotesAddToPurchase As Global.System.Data.DataColumn
        
        Private columnStockNotesPurchase As Global.System.Data.DataColumn
        
        Private columnIsStockPOSImageExists As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockLazada As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockShopee As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockCalteVan As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockCalteVanERP As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockShoppe2Go As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockBillX As Global.System.Data.DataColumn
        
        Private columnIsOmniChannelStockO2OEcommerce As Global.System.Data.DataColumn
        
        Private columnStockExtraText01 As Global.System.Data.DataColumn
        
        Private columnStockExtraText02 As Global.System.Data.DataColumn
        
        Private columnStockExtraText03 As Global.System.Data.DataColumn
        
        Private columnStockExtraText04 As Global.System.Data.DataColumn
        
        Private columnStockExtraText05 As Global.System.Data.DataColumn
        
        Private columnStockExtraText06 As Global.System.Data.DataColumn
        
        Private columnStockExtraText07 As Global.System.Data.DataColumn
        
        Private columnStockExtraText08 As Global.System.Data.DataColumn
        
        Private columnStockExtraText09 As Global.System.Data.DataColumn
        
        Private columnStockExtraText10 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo01 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo02 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo03 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo04 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo05 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo06 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo07 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo08 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo09 As Global.System.Data.DataColumn
        
        Private columnStockExtraMemo10 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber01 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber02 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber03 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber04 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber05 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber06 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber07 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber08 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber09 As Global.System.Data.DataColumn
        
        Private columnStockExtraNumber10 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate01 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate02 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate03 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate04 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate05 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate06 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate07 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate08 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate09 As Global.System.Data.DataColumn
        
        Private columnStockExtraDate10 As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup01ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup02ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup03ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup04ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup05ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup06ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup07ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup08ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup09ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup10ID As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup01Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup02Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup03Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup04Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup05Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup06Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup07Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup08Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup09Desc As Global.System.Data.DataColumn
        
        Private columnAcStockExtraGroup10Desc As Global.System.Data.DataColumn
        
        Private columnIsEnablePOSScan As Global.System.Data.DataColumn
        
        Private columnIsStockBindToSalesmanCustomer As Global.System.Data.DataColumn
        
        Private columnMRAgreement As Global.System.Data.DataColumn
        
        Private columnMRModel As Global.System.Data.DataColumn
        
        Private columnMRInvNo As Global.System.Data.DataColumn
        
        Private columnMRDateInstalled As Global.System.Data.DataColumn
        
        Private columnMRDateEffective As Global.System.Data.DataColumn
        
        Private columnMRDateExpired As Global.System.Data.DataColumn
        
        Private columnMRWarrantyPeriod As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnAcCustomerName As Global.System.Data.DataColumn
        
        Private columnShipToAddress1 As Global.System.Data.DataColumn
        
        Private columnShipToAddress2 As Global.System.Data.DataColumn
        
        Private columnShipToAddress3 As Global.System.Data.DataColumn
        
        Private columnShipToAddress4 As Global.System.Data.DataColumn
        
        Private columnShipToPhone1 As Global.System.Data.DataColumn
        
        Private columnShipToContact1 As Global.System.Data.DataColumn
        
        Private columnMRRentalFees As Global.System.Data.DataColumn
        
        Private columnMRCalculationMethod As Global.System.Data.DataColumn
        
        Private columnMRBillingDay As Global.System.Data.DataColumn
        
        Private columnStockIsMeterReading As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemOriginCountryID As Global.System.Data.DataColumn
        
        Private columnIsStockForceEInvoice As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemOriginCountryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDVolume As Global.System.Data.DataColumn
        
        Private columnStockVolume As Global.System.Data.DataColumn
        
        Private columnStockIsServiceReminder As Global.System.Data.DataColumn
        
        Private columnStockIsBatchControl As Global.System.Data.DataColumn
        
        Private columnIsBatchExpiryRequired As Global.System.Data.DataColumn
        
        Private columnAcStockBatchSellMethodID As Global.System.Data.DataColumn
        
        Private columnStockTakeAwayCharge As Global.System.Data.DataColumn
        
        Private columnPOQuantity As Global.System.Data.DataColumn
        
        Private columnSOQuantity As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnStockDepartmentFullDescription As Global.System.Data.DataColumn
        
        Private columnAcStockBatchSellMethodPOSID As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsNotApplicable As Global.System.Data.DataColumn
        
        Private columnOpticalLensType As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemUnitTypeID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemUnitTypeDesc As Global.System.Data.DataColumn
        
        Private columnStockPrice1GrossProfitMarginPercent As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcStockCompanyRowChanging As Acvw_AcStockCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcStockCompanyRowChanged As Acvw_AcStockCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcStockCompanyRowDeleting As Acvw_AcStockCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcStockCompanyRowDeleted As Acvw_AcStockCompanyRowChangeEventHandler
        
    End Class
    
End Class

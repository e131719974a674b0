Partial Public Class ims21100AcStockMatrixMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcStockMatrixMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockMatrixMRow)
        
        Private columnAcStockMatrixMID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnStockArticleNo As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnAcStockMatrixFormatID As Global.System.Data.DataColumn
        
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDBaseID As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeBrand As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeGroup As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeCategory As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeColor As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeSize As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeUDGroup1 As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeUDGroup2 As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeUDGroup3 As Global.System.Data.DataColumn
        
        Private columnStockDescription2 As Global.System.Data.DataColumn
        
        Private columnStockUOMRate As Global.System.Data.DataColumn
        
        Private columnStockCost As Global.System.Data.DataColumn
        
        Private columnStockPrice1 As Global.System.Data.DataColumn
        
        Private columnStockPrice2 As Global.System.Data.DataColumn
        
        Private columnStockPrice3 As Global.System.Data.DataColumn
        
        Private columnStockPrice4 As Global.System.Data.DataColumn
        
        Private columnStockPrice5 As Global.System.Data.DataColumn
        
        Private columnStockGovernmentTaxRate As Global.System.Data.DataColumn
        
        Private columnAcCostingMethodID As Global.System.Data.DataColumn
        
        Private columnStockIsNotAllowDiscount As Global.System.Data.DataColumn
        
        Private columnStockIsActive As Global.System.Data.DataColumn
        
        Private columnStockIsOpenPrice As Global.System.Data.DataColumn
        
        Private columnStockIsWeightItem As Global.System.Data.DataColumn
        
        Private columnStockIsAutoBOM As Global.System.Data.DataColumn
        
        Private columnStockIsConsignIn As Global.System.Data.DataColumn
        
        Private columnStockNotes As Global.System.Data.DataColumn
        
        Private columnStockISBN As Global.System.Data.DataColumn
        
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
        
        Private columnMatrixBrandStockID As Global.System.Data.DataColumn
        
        Private columnMatrixBrandBarcode As Global.System.Data.DataColumn
        
        Private columnMatrixGroupStockID As Global.System.Data.DataColumn
        
        Private columnMatrixGroupBarcode As Global.System.Data.DataColumn
        
        Private columnMatrixCategoryStockID As Global.System.Data.DataColumn
        
        Private columnMatrixCategoryBarcode As Global.System.Data.DataColumn
        
        Private columnMatrixUDGroup1StockID As Global.System.Data.DataColumn
        
        Private columnMatrixUDGroup1Barcode As Global.System.Data.DataColumn
        
        Private columnMatrixUDGroup2StockID As Global.System.Data.DataColumn
        
        Private columnMatrixUDGroup2Barcode As Global.System.Data.DataColumn
        
        Private columnMatrixUDGroup3StockID As Global.System.Data.DataColumn
        
        Private columnMatrixUDGroup3Barcode As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDescBase As Global.System.Data.DataColumn
        
        Private columnAcStockBrandDesc As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        Private columnAcCostingMethodDesc As Global.System.Data.DataColumn
        
        Private columnStockPattern As Global.System.Data.DataColumn
        
        Private columnBarcodePattern As Global.System.Data.DataColumn
        
        Private columnStockDescription1Pattern As Global.System.Data.DataColumn
        
        Private columnAcStockMatrixFormatDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupply As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchase As Global.System.Data.DataColumn
        
        Private columnStockIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnIsEnableServiceCharge As Global.System.Data.DataColumn
        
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
        
        Private columnIsStockDescription1IncludeStockArticleNo As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseDiscount As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnAcTaxDescSupplySST As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchaseSST As Global.System.Data.DataColumn
        
        Private columnAcTaxDescPurchaseSST As Global.System.Data.DataColumn
        
        Private columnAcTariffID As Global.System.Data.DataColumn
        
        Private columnAcTariffDesc As Global.System.Data.DataColumn
        
        Private columnIsStockNotesAddToPurchase As Global.System.Data.DataColumn
        
        Private columnStockNotesPurchase As Global.System.Data.DataColumn
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixMRowChanging As AcStockMatrixMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixMRowChanged As AcStockMatrixMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixMRowDeleting As AcStockMatrixMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixMRowDeleted As AcStockMatrixMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStockMatrixM"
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
        Public ReadOnly Property AcStockMatrixMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockMatrixMID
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
        Public ReadOnly Property StockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockArticleNo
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
        Public ReadOnly Property RefDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockMatrixFormatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockMatrixFormatID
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
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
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
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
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
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeBrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeUDGroup1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeUDGroup1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeUDGroup2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeUDGroup2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeUDGroup3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeUDGroup3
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
        Public ReadOnly Property StockCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCost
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
        Public ReadOnly Property StockPrice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockGovernmentTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockGovernmentTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostingMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsNotAllowDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsNotAllowDiscount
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
        Public ReadOnly Property StockIsWeightItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsWeightItem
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
        
    End Class
    
End Class

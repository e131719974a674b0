Partial Public Class ims21100AcStockMatrixMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockMatrixMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockMatrixMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockMatrixMRow(ByVal row As AcStockMatrixMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockMatrixMRow( _
                    ByVal AcStockMatrixMID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal StockArticleNo As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal AcStockMatrixFormatID As String,  _
                    ByVal AcStockBrandID As String,  _
                    ByVal AcStockGroupID As String,  _
                    ByVal AcStockCategoryID As String,  _
                    ByVal AcStockUDGroup1ID As String,  _
                    ByVal AcStockUDGroup2ID As String,  _
                    ByVal AcStockUDGroup3ID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal AcStockUOMIDBaseID As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal IsStockDescription1IncludeBrand As String,  _
                    ByVal IsStockDescription1IncludeGroup As String,  _
                    ByVal IsStockDescription1IncludeCategory As String,  _
                    ByVal IsStockDescription1IncludeColor As String,  _
                    ByVal IsStockDescription1IncludeSize As String,  _
                    ByVal IsStockDescription1IncludeUDGroup1 As String,  _
                    ByVal IsStockDescription1IncludeUDGroup2 As String,  _
                    ByVal IsStockDescription1IncludeUDGroup3 As String,  _
                    ByVal StockDescription2 As String,  _
                    ByVal StockUOMRate As Decimal,  _
                    ByVal StockCost As Decimal,  _
                    ByVal StockPrice1 As Decimal,  _
                    ByVal StockPrice2 As Decimal,  _
                    ByVal StockPrice3 As Decimal,  _
                    ByVal StockPrice4 As Decimal,  _
                    ByVal StockPrice5 As Decimal,  _
                    ByVal StockGovernmentTaxRate As Decimal,  _
                    ByVal AcCostingMethodID As String,  _
                    ByVal StockIsNotAllowDiscount As String,  _
                    ByVal StockIsActive As String,  _
                    ByVal StockIsOpenPrice As String,  _
                    ByVal StockIsWeightItem As String,  _
                    ByVal StockIsAutoBOM As String,  _
                    ByVal StockIsConsignIn As String,  _
                    ByVal StockNotes As String,  _
                    ByVal StockISBN As String,  _
                    ByVal PriceSellAlertLevelMinValue As Decimal,  _
                    ByVal PriceSellAlertLevelMaxValue As Decimal,  _
                    ByVal PricePurchaseAlertLevelMinValue As Decimal,  _
                    ByVal PricePurchaseAlertLevelMaxValue As Decimal,  _
                    ByVal QuantityAlertLevelOnSell As Decimal,  _
                    ByVal QuantityAlertLevelOnPurchase As Decimal,  _
                    ByVal QuantityMinimumLevel As Decimal,  _
                    ByVal QuantityMaximumLevel As Decimal,  _
                    ByVal QuantityReorderLevel As Decimal,  _
                    ByVal QuantityReoderDefaultValue As Decimal,  _
                    ByVal QuantityNormalLevel As Decimal,  _
                    ByVal IsEnablePriceSellAlertLevelMin As String,  _
                    ByVal IsEnablePriceSellAlertLevelMax As String,  _
                    ByVal IsEnablePricePurchaseAlertLevelMin As String,  _
                    ByVal IsEnablePricePurchaseAlertLevelMax As String,  _
                    ByVal IsEnableQuantityAlertLevelOnSell As String,  _
                    ByVal IsEnableQuantityAlertLevelOnPurchase As String,  _
                    ByVal MatrixBrandStockID As String,  _
                    ByVal MatrixBrandBarcode As String,  _
                    ByVal MatrixGroupStockID As String,  _
                    ByVal MatrixGroupBarcode As String,  _
                    ByVal MatrixCategoryStockID As String,  _
                    ByVal MatrixCategoryBarcode As String,  _
                    ByVal MatrixUDGroup1StockID As String,  _
                    ByVal MatrixUDGroup1Barcode As String,  _
                    ByVal MatrixUDGroup2StockID As String,  _
                    ByVal MatrixUDGroup2Barcode As String,  _
                    ByVal MatrixUDGroup3StockID As String,  _
                    ByVal MatrixUDGroup3Barcode As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcStockUOMDesc As String,  _
                    ByVal AcStockUOMDescBase As String,  _
                    ByVal AcStockBrandDesc As String,  _
                    ByVal AcStockCategoryDesc As String,  _
                    ByVal AcStockGroupDesc As String,  _
                    ByVal AcStockUDGroup1Desc As String,  _
                    ByVal AcStockUDGroup2Desc As String,  _
                    ByVal AcStockUDGroup3Desc As String,  _
                    ByVal AcCostingMethodDesc As String,  _
                    ByVal StockPattern As String,  _
                    ByVal BarcodePattern As String,  _
                    ByVal StockDescription1Pattern As String,  _
                    ByVal AcStockMatrixFormatDesc As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AcTaxIDSupply As String,  _
                    ByVal AcTaxIDPurchase As String,  _
                    ByVal StockIsGSTInclusive As String,  _
                    ByVal IsEnableServiceCharge As String,  _
                    ByVal AcTaxDescSupply As String,  _
                    ByVal AcTaxDescPurchase As String,  _
                    ByVal AcStockGLPostingID As String,  _
                    ByVal AcStockGLPostingDesc As String,  _
                    ByVal AccountNoSales As String,  _
                    ByVal AccountNoSalesReturn As String,  _
                    ByVal AccountNoPurchase As String,  _
                    ByVal AccountNoPurchaseReturn As String,  _
                    ByVal AccountDescSales As String,  _
                    ByVal AccountDescSalesReturn As String,  _
                    ByVal AccountDescPurchase As String,  _
                    ByVal AccountDescPurchaseReturn As String,  _
                    ByVal StockReferenceCost As Decimal,  _
                    ByVal AcStockTypeID As String,  _
                    ByVal StockPrice2IsGSTInclusive As String,  _
                    ByVal StockPrice3IsGSTInclusive As String,  _
                    ByVal StockPrice4IsGSTInclusive As String,  _
                    ByVal StockPrice5IsGSTInclusive As String,  _
                    ByVal IsStockNotesAddToSales As String,  _
                    ByVal StockIsOpenQuantity As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal CommissionByAmountStockPrice1 As Decimal,  _
                    ByVal CommissionByAmountStockPrice2 As Decimal,  _
                    ByVal CommissionByAmountStockPrice3 As Decimal,  _
                    ByVal CommissionByAmountStockPrice4 As Decimal,  _
                    ByVal CommissionByAmountStockPrice5 As Decimal,  _
                    ByVal CommissionByPercentStockPrice1 As Decimal,  _
                    ByVal CommissionByPercentStockPrice2 As Decimal,  _
                    ByVal CommissionByPercentStockPrice3 As Decimal,  _
                    ByVal CommissionByPercentStockPrice4 As Decimal,  _
                    ByVal CommissionByPercentStockPrice5 As Decimal,  _
                    ByVal StockPriceMarkupByPercent As Decimal,  _
                    ByVal StockPrice1ProfitMarginPercent As Decimal,  _
                    ByVal StockPrice2ProfitMarginPercent As Decimal,  _
                    ByVal StockPrice3ProfitMarginPercent As Decimal,  _
                    ByVal StockPrice4ProfitMarginPercent As Decimal,  _
                    ByVal StockPrice5ProfitMarginPercent As Decimal,  _
                    ByVal StockPriceMarkupOption As String,  _
                    ByVal StockDimensionHeight As Decimal,  _
                    ByVal StockDimensionWidth As Decimal,  _
                    ByVal StockDimensionLength As Decimal,  _
                    ByVal AcStockUOMIDDimension As String,  _
                    ByVal StockWeight As Decimal,  _
                    ByVal AcStockUOMIDWeight As String,  _
                    ByVal AcStockUOMIDWeighingType As String,  _
                    ByVal StockExtraRemark1 As String,  _
                    ByVal StockExtraRemark2 As String,  _
                    ByVal StockExtraRemark3 As String,  _
                    ByVal StockExtraRemark4 As String,  _
                    ByVal AccountNoSalesDiscount As String,  _
                    ByVal AccountNoPurchaseDiscount As String,  _
                    ByVal AccountDescSalesDiscount As String,  _
                    ByVal IsStockDescription1IncludeStockArticleNo As String,  _
                    ByVal AccountDescPurchaseDiscount As String,  _
                    ByVal AcTaxIDSupplySST As String,  _
                    ByVal AcTaxDescSupplySST As String,  _
                    ByVal AcTaxIDPurchaseSST As String,  _
                    ByVal AcTaxDescPurchaseSST As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal AcTariffDesc As String,  _
                    ByVal IsStockNotesAddToPurchase As String,  _
                    ByVal StockNotesPurchase As String,  _
                    ByVal StockExtraText01 As String,  _
                    ByVal StockExtraText02 As String,  _
                    ByVal StockExtraText03 As String,  _
                    ByVal StockExtraText04 As String,  _
                    ByVal StockExtraText05 As String,  _
                    ByVal StockExtraText06 As String,  _
                    ByVal StockExtraText07 As String,  _
                    ByVal StockExtraText08 As String,  _
                    ByVal StockExtraText09 As String,  _
                    ByVal StockExtraText10 As String,  _
                    ByVal StockExtraMemo01 As String,  _
                    ByVal StockExtraMemo02 As String,  _
                    ByVal StockExtraMemo03 As String,  _
                    ByVal StockExtraMemo04 As String,  _
                    ByVal StockExtraMemo05 As String,  _
                    ByVal StockExtraMemo06 As String,  _
                    ByVal StockExtraMemo07 As String,  _
                    ByVal StockExtraMemo08 As String,  _
                    ByVal StockExtraMemo09 As String,  _
                    ByVal StockExtraMemo10 As String,  _
                    ByVal StockExtraNumber01 As Decimal,  _
                    ByVal StockExtraNumber02 As Decimal,  _
                    ByVal StockExtraNumber03 As Decimal,  _
                    ByVal StockExtraNumber04 As Decimal,  _
                    ByVal StockExtraNumber05 As Decimal,  _
                    ByVal StockExtraNumber06 As Decimal,  _
                    ByVal StockExtraNumber07 As Decimal,  _
                    ByVal StockExtraNumber08 As Decimal,  _
                    ByVal StockExtraNumber09 As Decimal,  _
                    ByVal StockExtraNumber10 As Decimal,  _
                    ByVal StockExtraDate01 As Date,  _
                    ByVal StockExtraDate02 As Date,  _
                    ByVal StockExtraDate03 As Date,  _
                    ByVal StockExtraDate04 As Date,  _
                    ByVal StockExtraDate05 As Date,  _
                    ByVal StockExtraDate06 As Date,  _
                    ByVal StockExtraDate07 As Date,  _
                    ByVal StockExtraDate08 As Date,  _
                    ByVal StockExtraDate09 As Date,  _
                    ByVal StockExtraDate10 As Date,  _
                    ByVal AcStockExtraGroup01ID As String,  _
                    ByVal AcStockExtraGroup02ID As String,  _
                    ByVal AcStockExtraGroup03ID As String,  _
                    ByVal AcStockExtraGroup04ID As String,  _
                    ByVal AcStockExtraGroup05ID As String,  _
                    ByVal AcStockExtraGroup06ID As String,  _
                    ByVal AcStockExtraGroup07ID As String,  _
                    ByVal AcStockExtraGroup08ID As String,  _
                    ByVal AcStockExtraGroup09ID As String,  _
                    ByVal AcStockExtraGroup10ID As String,  _
                    ByVal AcStockExtraGroup01Desc As String,  _
                    ByVal AcStockExtraGroup02Desc As String,  _
                    ByVal AcStockExtraGroup03Desc As String,  _
                    ByVal AcStockExtraGroup04Desc As String,  _
                    ByVal AcStockExtraGroup05Desc As String,  _
                    ByVal AcStockExtraGroup06Desc As String,  _
                    ByVal AcStockExtraGroup07Desc As String,  _
                    ByVal AcStockExtraGroup08Desc As String,  _
                    ByVal AcStockExtraGroup09Desc As String,  _
                    ByVal AcStockExtraGroup10Desc As String) As AcStockMatrixMRow
            Dim rowAcStockMatrixMRow As AcStockMatrixMRow = CType(Me.NewRow,AcStockMatrixMRow)
            Dim columnValuesArray() As Object = New Object() {AcStockMatrixMID, DocumentDate, StockArticleNo, AcCompanyID, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, AcStockMatrixFormatID, AcStockBrandID, AcStockGroupID, AcStockCategoryID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, AcStockUOMID, AcStockUOMIDBaseID, StockDescription1, IsStockDescription1IncludeBrand, IsStockDescription1IncludeGroup, IsStockDescription1IncludeCategory, IsStockDescription1IncludeColor, IsStockDescription1IncludeSize, IsStockDescription1IncludeUDGroup1, IsStockDescription1IncludeUDGroup2, IsStockDescription1IncludeUDGroup3, StockDescription2, StockUOMRate, StockCost, StockPrice1, StockPrice2, StockPrice3, StockPrice4, StockPrice5, StockGovernmentTaxRate, AcCostingMethodID, StockIsNotAllowDiscount, StockIsActive, StockIsOpenPrice, StockIsWeightItem, StockIsAutoBOM, StockIsConsignIn, StockNotes, StockISBN, PriceSellAlertLevelMinValue, PriceSellAlertLevelMaxValue, PricePurchaseAlertLevelMinValue, PricePurchaseAlertLevelMaxValue, QuantityAlertLevelOnSell, QuantityAlertLevelOnPurchase, QuantityMinimumLevel, QuantityMaximumLevel, QuantityReorderLevel, QuantityReoderDefaultValue, QuantityNormalLevel, IsEnablePriceSellAlertLevelMin, IsEnablePriceSellAlertLevelMax, IsEnablePricePurchaseAlertLevelMin, IsEnablePricePurchaseAlertLevelMax, IsEnableQuantityAlertLevelOnSell, IsEnableQuantityAlertLevelOnPurchase, MatrixBrandStockID, MatrixBrandBarcode, MatrixGroupStockID, MatrixGroupBarcode, MatrixCategoryStockID, MatrixCategoryBarcode, MatrixUDGroup1StockID, MatrixUDGroup1Barcode, MatrixUDGroup2StockID, MatrixUDGroup2Barcode, MatrixUDGroup3StockID, MatrixUDGroup3Barcode, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, AcCostingMethodDesc, StockPattern, BarcodePattern, StockDescription1Pattern, AcStockMatrixFormatDesc, AcCompanyName, AcTaxIDSupply, AcTaxIDPurchase, StockIsGSTInclusive, IsEnableServiceCharge, AcTaxDescSupply, AcTaxDescPurchase, AcStockGLPostingID, AcStockGLPostingDesc, AccountNoSales, AccountNoSalesReturn, AccountNoPurchase, AccountNoPurchaseReturn, AccountDescSales, AccountDescSalesReturn, AccountDescPurchase, AccountDescPurchaseReturn, StockReferenceCost, AcStockTypeID, StockPrice2IsGSTInclusive, StockPrice3IsGSTInclusive, StockPrice4IsGSTInclusive, StockPrice5IsGSTInclusive, IsStockNotesAddToSales, StockIsOpenQuantity, StockIsSerialNumber, CommissionByAmountStockPrice1, CommissionByAmountStockPrice2, CommissionByAmountStockPrice3, CommissionByAmountStockPrice4, CommissionByAmountStockPrice5, CommissionByPercentStockPrice1, CommissionByPercentStockPrice2, CommissionByPercentStockPrice3, CommissionByPercentStockPrice4, CommissionByPercentStockPrice5, StockPriceMarkupByPercent, StockPrice1ProfitMarginPercent, StockPrice2ProfitMarginPercent, StockPrice3ProfitMarginPercent, StockPrice4ProfitMarginPercent, StockPrice5ProfitMarginPercent, StockPriceMarkupOption, StockDimensionHeight, StockDimensionWidth, StockDimensionLength, AcStockUOMIDDimension, StockWeight, AcStockUOMIDWeight, AcStockUOMIDWeighingType, StockExtraRemark1, StockExtraRemark2, StockExtraRemark3, StockExtraRemark4, AccountNoSalesDiscount, AccountNoPurchaseDiscount, AccountDescSalesDiscount, IsStockDescription1IncludeStockArticleNo, AccountDescPurchaseDiscount, AcTaxIDSupplySST, AcTaxDescSupplySST, AcTaxIDPurchaseSST, AcTaxDescPurchaseSST, AcTariffID, AcTariffDesc, IsStockNotesAddToPurchase, StockNotesPurchase, StockExtraText01, StockExtraText02, StockExtraText03, StockExtraText04, StockExtraText05, StockExtraText06, StockExtraText07, StockExtraText08, StockExtraText09, StockExtraText10, StockExtraMemo01, StockExtraMemo02, StockExtraMemo03, StockExtraMemo04, StockExtraMemo05, StockExtraMemo06, StockExtraMemo07, StockExtraMemo08, StockExtraMemo09, StockExtraMemo10, StockExtraNumber01, StockExtraNumber02, StockExtraNumber03, StockExtraNumber04, StockExtraNumber05, StockExtraNumber06, StockExtraNumber07, StockExtraNumber08, StockExtraNumber09, StockExtraNumber10, StockExtraDate01, StockExtraDate02, StockExtraDate03, StockExtraDate04, StockExtraDate05, StockExtraDate06, StockExtraDate07, StockExtraDate08, StockExtraDate09, StockExtraDate10, AcStockExtraGroup01ID, AcStockExtraGroup02ID, AcStockExtraGroup03ID, AcStockExtraGroup04ID, AcStockExtraGroup05ID, AcStockExtraGroup06ID, AcStockExtraGroup07ID, AcStockExtraGroup08ID, AcStockExtraGroup09ID, AcStockExtraGroup10ID, AcStockExtraGroup01Desc, AcStockExtraGroup02Desc, AcStockExtraGroup03Desc, AcStockExtraGroup04Desc, AcStockExtraGroup05Desc, AcStockExtraGroup06Desc, AcStockExtraGroup07Desc, AcStockExtraGroup08Desc, AcStockExtraGroup09Desc, AcStockExtraGroup10Desc}
            rowAcStockMatrixMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockMatrixMRow)
            Return rowAcStockMatrixMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockMatrixMID(ByVal AcStockMatrixMID As String) As AcStockMatrixMRow
            Return CType(Me.Rows.Find(New Object() {AcStockMatrixMID}),AcStockMatrixMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockMatrixMDataTable = CType(MyBase.Clone,AcStockMatrixMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockMatrixMDataTable()
        End Function
        
    End Class
    
End Class

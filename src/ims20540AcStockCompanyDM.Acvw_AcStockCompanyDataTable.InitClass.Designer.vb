Option Strict Off
Option Explicit On

Partial Public Class ims20540AcStockCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcStockCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcStockCompanyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockCompanyID = New Global.System.Data.DataColumn("AcStockCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCompanyID)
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
            Me.columnStockGovernmentTaxRate = New Global.System.Data.DataColumn("StockGovernmentTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockGovernmentTaxRate)
            Me.columnStockNotes = New Global.System.Data.DataColumn("StockNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockNotes)
            Me.columnStockUOMRate = New Global.System.Data.DataColumn("StockUOMRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockUOMRate)
            Me.columnStockCost = New Global.System.Data.DataColumn("StockCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCost)
            Me.columnStockPrice1 = New Global.System.Data.DataColumn("StockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice1)
            Me.columnStockPrice2 = New Global.System.Data.DataColumn("StockPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice2)
            Me.columnStockPrice3 = New Global.System.Data.DataColumn("StockPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice3)
            Me.columnStockPrice4 = New Global.System.Data.DataColumn("StockPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice4)
            Me.columnStockPrice5 = New Global.System.Data.DataColumn("StockPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice5)
            Me.columnAcCostingMethodID = New Global.System.Data.DataColumn("AcCostingMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostingMethodID)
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
            Me.columnStockIsNotAllowDiscount = New Global.System.Data.DataColumn("StockIsNotAllowDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsNotAllowDiscount)
            Me.columnStockIsActive = New Global.System.Data.DataColumn("StockIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsActive)
            Me.columnStockIsOpenPrice = New Global.System.Data.DataColumn("StockIsOpenPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsOpenPrice)
            Me.columnStockIsWeightItem = New Global.System.Data.DataColumn("StockIsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsWeightItem)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            Me.columnPriceSellAlertLevelMinValue = New Global.System.Data.DataColumn("PriceSellAlertLevelMinValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSellAlertLevelMinValue)
            Me.columnPriceSellAlertLevelMaxValue = New Global.System.Data.DataColumn("PriceSellAlertLevelMaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSellAlertLevelMaxValue)
            Me.columnPricePurchaseAlertLevelMinValue = New Global.System.Data.DataColumn("PricePurchaseAlertLevelMinValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricePurchaseAlertLevelMinValue)
            Me.columnPricePurchaseAlertLevelMaxValue = New Global.System.Data.DataColumn("PricePurchaseAlertLevelMaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricePurchaseAlertLevelMaxValue)
            Me.columnQuantityAlertLevelOnSell = New Global.System.Data.DataColumn("QuantityAlertLevelOnSell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAlertLevelOnSell)
            Me.columnQuantityAlertLevelOnPurchase = New Global.System.Data.DataColumn("QuantityAlertLevelOnPurchase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAlertLevelOnPurchase)
            Me.columnQuantityMinimumLevel = New Global.System.Data.DataColumn("QuantityMinimumLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityMinimumLevel)
            Me.columnQuantityMaximumLevel = New Global.System.Data.DataColumn("QuantityMaximumLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityMaximumLevel)
            Me.columnQuantityReorderLevel = New Global.System.Data.DataColumn("QuantityReorderLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityReorderLevel)
            Me.columnQuantityReoderDefaultValue = New Global.System.Data.DataColumn("QuantityReoderDefaultValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityReoderDefaultValue)
            Me.columnQuantityNormalLevel = New Global.System.Data.DataColumn("QuantityNormalLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityNormalLevel)
            Me.columnIsEnablePriceSellAlertLevelMin = New Global.System.Data.DataColumn("IsEnablePriceSellAlertLevelMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePriceSellAlertLevelMin)
            Me.columnIsEnablePriceSellAlertLevelMax = New Global.System.Data.DataColumn("IsEnablePriceSellAlertLevelMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePriceSellAlertLevelMax)
            Me.columnIsEnablePricePurchaseAlertLevelMin = New Global.System.Data.DataColumn("IsEnablePricePurchaseAlertLevelMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePricePurchaseAlertLevelMin)
            Me.columnIsEnablePricePurchaseAlertLevelMax = New Global.System.Data.DataColumn("IsEnablePricePurchaseAlertLevelMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePricePurchaseAlertLevelMax)
            Me.columnIsEnableQuantityAlertLevelOnSell = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSell)
            Me.columnIsEnableQuantityAlertLevelOnPurchase = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnPurchase)
            Me.columnStockIsAutoBOM = New Global.System.Data.DataColumn("StockIsAutoBOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsAutoBOM)
            Me.columnStockIsConsignIn = New Global.System.Data.DataColumn("StockIsConsignIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsConsignIn)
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
            Me.columnIsEnableServiceCharge = New Global.System.Data.DataColumn("IsEnableServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableServiceCharge)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcStockUDGroup1Desc = New Global.System.Data.DataColumn("AcStockUDGroup1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1Desc)
            Me.columnAcStockUOMDesc = New Global.System.Data.DataColumn("AcStockUOMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDesc)
            Me.columnAcStockUOMDescBase = New Global.System.Data.DataColumn("AcStockUOMDescBase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDescBase)
            Me.columnAcStockUDGroup2Desc = New Global.System.Data.DataColumn("AcStockUDGroup2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2Desc)
            Me.columnAcStockUDGroup3Desc = New Global.System.Data.DataColumn("AcStockUDGroup3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3Desc)
            Me.columnAcStockBrandDesc = New Global.System.Data.DataColumn("AcStockBrandDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandDesc)
            Me.columnAcStockCategoryDesc = New Global.System.Data.DataColumn("AcStockCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryDesc)
            Me.columnAcStockColorDesc = New Global.System.Data.DataColumn("AcStockColorDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorDesc)
            Me.columnAcStockGroupDesc = New Global.System.Data.DataColumn("AcStockGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupDesc)
            Me.columnAcStockSizeDesc = New Global.System.Data.DataColumn("AcStockSizeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeDesc)
            Me.columnAcCostingMethodDesc = New Global.System.Data.DataColumn("AcCostingMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostingMethodDesc)
            Me.columnAcTaxDescSupply = New Global.System.Data.DataColumn("AcTaxDescSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxDescSupply)
            Me.columnAcTaxDescPurchase = New Global.System.Data.DataColumn("AcTaxDescPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxDescPurchase)
            Me.columnAcStockGLPostingID = New Global.System.Data.DataColumn("AcStockGLPostingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGLPostingID)
            Me.columnAcStockGLPostingDesc = New Global.System.Data.DataColumn("AcStockGLPostingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGLPostingDesc)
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
            Me.columnStockRootUomCost = New Global.System.Data.DataColumn("StockRootUomCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockRootUomCost)
            Me.columnStockRootUomRate = New Global.System.Data.DataColumn("StockRootUomRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockRootUomRate)
            Me.columnStockBalanceQuantity = New Global.System.Data.DataColumn("StockBalanceQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBalanceQuantity)
            Me.columnStockReferenceCost = New Global.System.Data.DataColumn("StockReferenceCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockReferenceCost)
            Me.columnAcStockTypeID = New Global.System.Data.DataColumn("AcStockTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockTypeID)
            Me.columnStockPrice2IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice2IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice2IsGSTInclusive)
            Me.columnStockPrice3IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice3IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice3IsGSTInclusive)
            Me.columnStockPrice4IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice4IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice4IsGSTInclusive)
            Me.columnStockPrice5IsGSTInclusive = New Global.System.Data.DataColumn("StockPrice5IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice5IsGSTInclusive)
            Me.columnIsStockNotesAddToSales = New Global.System.Data.DataColumn("IsStockNotesAddToSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockNotesAddToSales)
            Me.columnStockIsOpenQuantity = New Global.System.Data.DataColumn("StockIsOpenQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsOpenQuantity)
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnCommissionByAmountStockPrice1 = New Global.System.Data.DataColumn("CommissionByAmountStockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByAmountStockPrice1)
            Me.columnCommissionByAmountStockPrice2 = New Global.System.Data.DataColumn("CommissionByAmountStockPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByAmountStockPrice2)
            Me.columnCommissionByAmountStockPrice3 = New Global.System.Data.DataColumn("CommissionByAmountStockPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByAmountStockPrice3)
            Me.columnCommissionByAmountStockPrice4 = New Global.System.Data.DataColumn("CommissionByAmountStockPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByAmountStockPrice4)
            Me.columnCommissionByAmountStockPrice5 = New Global.System.Data.DataColumn("CommissionByAmountStockPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByAmountStockPrice5)
            Me.columnCommissionByPercentStockPrice1 = New Global.System.Data.DataColumn("CommissionByPercentStockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByPercentStockPrice1)
            Me.columnCommissionByPercentStockPrice2 = New Global.System.Data.DataColumn("CommissionByPercentStockPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByPercentStockPrice2)
            Me.columnCommissionByPercentStockPrice3 = New Global.System.Data.DataColumn("CommissionByPercentStockPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByPercentStockPrice3)
            Me.columnCommissionByPercentStockPrice4 = New Global.System.Data.DataColumn("CommissionByPercentStockPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByPercentStockPrice4)
            Me.columnCommissionByPercentStockPrice5 = New Global.System.Data.DataColumn("CommissionByPercentStockPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionByPercentStockPrice5)
            Me.columnStockPriceMarkupByPercent = New Global.System.Data.DataColumn("StockPriceMarkupByPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPriceMarkupByPercent)
            Me.columnStockPrice1ProfitMarginPercent = New Global.System.Data.DataColumn("StockPrice1ProfitMarginPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice1ProfitMarginPercent)
            Me.columnStockPrice2ProfitMarginPercent = New Global.System.Data.DataColumn("StockPrice2ProfitMarginPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice2ProfitMarginPercent)
            Me.columnStockPrice3ProfitMarginPercent = New Global.System.Data.DataColumn("StockPrice3ProfitMarginPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice3ProfitMarginPercent)
            Me.columnStockPrice4ProfitMarginPercent = New Global.System.Data.DataColumn("StockPrice4ProfitMarginPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice4ProfitMarginPercent)
            Me.columnStockPrice5ProfitMarginPercent = New Global.System.Data.DataColumn("StockPrice5ProfitMarginPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice5ProfitMarginPercent)
            Me.columnStockPriceMarkupOption = New Global.System.Data.DataColumn("StockPriceMarkupOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPriceMarkupOption)
            Me.columnStockDimensionHeight = New Global.System.Data.DataColumn("StockDimensionHeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDimensionHeight)
            Me.columnStockDimensionWidth = New Global.System.Data.DataColumn("StockDimensionWidth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDimensionWidth)
            Me.columnStockDimensionLength = New Global.System.Data.DataColumn("StockDimensionLength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDimensionLength)
            Me.columnAcStockUOMIDDimension = New Global.System.Data.DataColumn("AcStockUOMIDDimension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDDimension)
            Me.columnStockWeight = New Global.System.Data.DataColumn("StockWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockWeight)
            Me.columnAcStockUOMIDWeight = New Global.System.Data.DataColumn("AcStockUOMIDWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeight)
            Me.columnAcStockUOMIDWeighingType = New Global.System.Data.DataColumn("AcStockUOMIDWeighingType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeighingType)
            Me.columnStockExtraRemark1 = New Global.System.Data.DataColumn("StockExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark1)
            Me.columnStockExtraRemark2 = New Global.System.Data.DataColumn("StockExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark2)
            Me.columnStockExtraRemark3 = New Global.System.Data.DataColumn("StockExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark3)
            Me.columnStockExtraRemark4 = New Global.System.Data.DataColumn("StockExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark4)
            Me.columnAccountNoSalesDiscount = New Global.System.Data.DataColumn("AccountNoSalesDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesDiscount)
            Me.columnAccountNoPurchaseDiscount = New Global.System.Data.DataColumn("AccountNoPurchaseDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchaseDiscount)
            Me.columnAccountDescSalesDiscount = New Global.System.Data.DataColumn("AccountDescSalesDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesDiscount)
            Me.columnAccountDescPurchaseDiscount = New Global.System.Data.DataColumn("AccountDescPurchaseDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchaseDiscount)
            Me.columnAcTaxIDSupplySST = New Global.System.Data.DataColumn("AcTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplySST)
            Me.columnAcTaxDescSupplySST = New Global.System.Data.DataColumn("AcTaxDescSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxDescSupplySST)
            Me.columnAcTaxIDPurchaseSST = New Global.System.Data.DataColumn("AcTaxIDPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchaseSST)
            Me.columnAcTaxDescPurchaseSST = New Global.System.Data.DataColumn("AcTaxDescPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxDescPurchaseSST)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnAcTariffDesc = New Global.System.Data.DataColumn("AcTariffDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffDesc)
            Me.columnIsStockNotesAddToPurchase = New Global.System.Data.DataColumn("IsStockNotesAddToPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockNotesAddToPurchase)
            Me.columnStockNotesPurchase = New Global.System.Data.DataColumn("StockNotesPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockNotesPurchase)
            Me.columnIsStockPOSImageExists = New Global.System.Data.DataColumn("IsStockPOSImageExists", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockPOSImageExists)
            Me.columnIsOmniChannelStockLazada = New Global.System.Data.DataColumn("IsOmniChannelStockLazada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockLazada)
            Me.columnIsOmniChannelStockShopee = New Global.System.Data.DataColumn("IsOmniChannelStockShopee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockShopee)
            Me.columnIsOmniChannelStockCalteVan = New Global.System.Data.DataColumn("IsOmniChannelStockCalteVan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockCalteVan)
            Me.columnIsOmniChannelStockCalteVanERP = New Global.System.Data.DataColumn("IsOmniChannelStockCalteVanERP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockCalteVanERP)
            Me.columnIsOmniChannelStockShoppe2Go = New Global.System.Data.DataColumn("IsOmniChannelStockShoppe2Go", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockShoppe2Go)
            Me.columnIsOmniChannelStockBillX = New Global.System.Data.DataColumn("IsOmniChannelStockBillX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockBillX)
            Me.columnIsOmniChannelStockO2OEcommerce = New Global.System.Data.DataColumn("IsOmniChannelStockO2OEcommerce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOmniChannelStockO2OEcommerce)
            Me.columnStockExtraText01 = New Global.System.Data.DataColumn("StockExtraText01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText01)
            Me.columnStockExtraText02 = New Global.System.Data.DataColumn("StockExtraText02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText02)
            Me.columnStockExtraText03 = New Global.System.Data.DataColumn("StockExtraText03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText03)
            Me.columnStockExtraText04 = New Global.System.Data.DataColumn("StockExtraText04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText04)
            Me.columnStockExtraText05 = New Global.System.Data.DataColumn("StockExtraText05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText05)
            Me.columnStockExtraText06 = New Global.System.Data.DataColumn("StockExtraText06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText06)
            Me.columnStockExtraText07 = New Global.System.Data.DataColumn("StockExtraText07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText07)
            Me.columnStockExtraText08 = New Global.System.Data.DataColumn("StockExtraText08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText08)
            Me.columnStockExtraText09 = New Global.System.Data.DataColumn("StockExtraText09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText09)
            Me.columnStockExtraText10 = New Global.System.Data.DataColumn("StockExtraText10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraText10)
            Me.columnStockExtraMemo01 = New Global.System.Data.DataColumn("StockExtraMemo01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo01)
            Me.columnStockExtraMemo02 = New Global.System.Data.DataColumn("StockExtraMemo02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo02)
            Me.columnStockExtraMemo03 = New Global.System.Data.DataColumn("StockExtraMemo03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo03)
            Me.columnStockExtraMemo04 = New Global.System.Data.DataColumn("StockExtraMemo04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo04)
            Me.columnStockExtraMemo05 = New Global.System.Data.DataColumn("StockExtraMemo05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo05)
            Me.columnStockExtraMemo06 = New Global.System.Data.DataColumn("StockExtraMemo06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo06)
            Me.columnStockExtraMemo07 = New Global.System.Data.DataColumn("StockExtraMemo07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo07)
            Me.columnStockExtraMemo08 = New Global.System.Data.DataColumn("StockExtraMemo08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo08)
            Me.columnStockExtraMemo09 = New Global.System.Data.DataColumn("StockExtraMemo09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo09)
            Me.columnStockExtraMemo10 = New Global.System.Data.DataColumn("StockExtraMemo10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraMemo10)
            Me.columnStockExtraNumber01 = New Global.System.Data.DataColumn("StockExtraNumber01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber01)
            Me.columnStockExtraNumber02 = New Global.System.Data.DataColumn("StockExtraNumber02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber02)
            Me.columnStockExtraNumber03 = New Global.System.Data.DataColumn("StockExtraNumber03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber03)
            Me.columnStockExtraNumber04 = New Global.System.Data.DataColumn("StockExtraNumber04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber04)
            Me.columnStockExtraNumber05 = New Global.System.Data.DataColumn("StockExtraNumber05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber05)
            Me.columnStockExtraNumber06 = New Global.System.Data.DataColumn("StockExtraNumber06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber06)
            Me.columnStockExtraNumber07 = New Global.System.Data.DataColumn("StockExtraNumber07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber07)
            Me.columnStockExtraNumber08 = New Global.System.Data.DataColumn("StockExtraNumber08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber08)
            Me.columnStockExtraNumber09 = New Global.System.Data.DataColumn("StockExtraNumber09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber09)
            Me.columnStockExtraNumber10 = New Global.System.Data.DataColumn("StockExtraNumber10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraNumber10)
            Me.columnStockExtraDate01 = New Global.System.Data.DataColumn("StockExtraDate01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate01)
            Me.columnStockExtraDate02 = New Global.System.Data.DataColumn("StockExtraDate02", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate02)
            Me.columnStockExtraDate03 = New Global.System.Data.DataColumn("StockExtraDate03", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate03)
            Me.columnStockExtraDate04 = New Global.System.Data.DataColumn("StockExtraDate04", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate04)
            Me.columnStockExtraDate05 = New Global.System.Data.DataColumn("StockExtraDate05", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate05)
            Me.columnStockExtraDate06 = New Global.System.Data.DataColumn("StockExtraDate06", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate06)
            Me.columnStockExtraDate07 = New Global.System.Data.DataColumn("StockExtraDate07", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate07)
            Me.columnStockExtraDate08 = New Global.System.Data.DataColumn("StockExtraDate08", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate08)
            Me.columnStockExtraDate09 = New Global.System.Data.DataColumn("StockExtraDate09", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate09)
            Me.columnStockExtraDate10 = New Global.System.Data.DataColumn("StockExtraDate10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraDate10)
            Me.columnAcStockExtraGroup01ID = New Global.System.Data.DataColumn("AcStockExtraGroup01ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup01ID)
            Me.columnAcStockExtraGroup02ID = New Global.System.Data.DataColumn("AcStockExtraGroup02ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup02ID)
            Me.columnAcStockExtraGroup03ID = New Global.System.Data.DataColumn("AcStockExtraGroup03ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup03ID)
            Me.columnAcStockExtraGroup04ID = New Global.System.Data.DataColumn("AcStockExtraGroup04ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup04ID)
            Me.columnAcStockExtraGroup05ID = New Global.System.Data.DataColumn("AcStockExtraGroup05ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup05ID)
            Me.columnAcStockExtraGroup06ID = New Global.System.Data.DataColumn("AcStockExtraGroup06ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup06ID)
            Me.columnAcStockExtraGroup07ID = New Global.System.Data.DataColumn("AcStockExtraGroup07ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup07ID)
            Me.columnAcStockExtraGroup08ID = New Global.System.Data.DataColumn("AcStockExtraGroup08ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup08ID)
            Me.columnAcStockExtraGroup09ID = New Global.System.Data.DataColumn("AcStockExtraGroup09ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup09ID)
            Me.columnAcStockExtraGroup10ID = New Global.System.Data.DataColumn("AcStockExtraGroup10ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup10ID)
            Me.columnAcStockExtraGroup01Desc = New Global.System.Data.DataColumn("AcStockExtraGroup01Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup01Desc)
            Me.columnAcStockExtraGroup02Desc = New Global.System.Data.DataColumn("AcStockExtraGroup02Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup02Desc)
            Me.columnAcStockExtraGroup03Desc = New Global.System.Data.DataColumn("AcStockExtraGroup03Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup03Desc)
            Me.columnAcStockExtraGroup04Desc = New Global.System.Data.DataColumn("AcStockExtraGroup04Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup04Desc)
            Me.columnAcStockExtraGroup05Desc = New Global.System.Data.DataColumn("AcStockExtraGroup05Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup05Desc)
            Me.columnAcStockExtraGroup06Desc = New Global.System.Data.DataColumn("AcStockExtraGroup06Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup06Desc)
            Me.columnAcStockExtraGroup07Desc = New Global.System.Data.DataColumn("AcStockExtraGroup07Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup07Desc)
            Me.columnAcStockExtraGroup08Desc = New Global.System.Data.DataColumn("AcStockExtraGroup08Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup08Desc)
            Me.columnAcStockExtraGroup09Desc = New Global.System.Data.DataColumn("AcStockExtraGroup09Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup09Desc)
            Me.columnAcStockExtraGroup10Desc = New Global.System.Data.DataColumn("AcStockExtraGroup10Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup10Desc)
            Me.columnIsEnablePOSScan = New Global.System.Data.DataColumn("IsEnablePOSScan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePOSScan)
            Me.columnIsStockBindToSalesmanCustomer = New Global.System.Data.DataColumn("IsStockBindToSalesmanCustomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockBindToSalesmanCustomer)
            Me.columnMRAgreement = New Global.System.Data.DataColumn("MRAgreement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRAgreement)
            Me.columnMRModel = New Global.System.Data.DataColumn("MRModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRModel)
            Me.columnMRInvNo = New Global.System.Data.DataColumn("MRInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRInvNo)
            Me.columnMRDateInstalled = New Global.System.Data.DataColumn("MRDateInstalled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRDateInstalled)
            Me.columnMRDateEffective = New Global.System.Data.DataColumn("MRDateEffective", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRDateEffective)
            Me.columnMRDateExpired = New Global.System.Data.DataColumn("MRDateExpired", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRDateExpired)
            Me.columnMRWarrantyPeriod = New Global.System.Data.DataColumn("MRWarrantyPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRWarrantyPeriod)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnShipToAddress1 = New Global.System.Data.DataColumn("ShipToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress1)
            Me.columnShipToAddress2 = New Global.System.Data.DataColumn("ShipToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress2)
            Me.columnShipToAddress3 = New Global.System.Data.DataColumn("ShipToAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress3)
            Me.columnShipToAddress4 = New Global.System.Data.DataColumn("ShipToAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress4)
            Me.columnShipToPhone1 = New Global.System.Data.DataColumn("ShipToPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone1)
            Me.columnShipToContact1 = New Global.System.Data.DataColumn("ShipToContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact1)
            Me.columnMRRentalFees = New Global.System.Data.DataColumn("MRRentalFees", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRRentalFees)
            Me.columnMRCalculationMethod = New Global.System.Data.DataColumn("MRCalculationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCalculationMethod)
            Me.columnMRBillingDay = New Global.System.Data.DataColumn("MRBillingDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRBillingDay)
            Me.columnStockIsMeterReading = New Global.System.Data.DataColumn("StockIsMeterReading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsMeterReading)
            Me.columnAcEInvoiceItemClassificationID = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationID)
            Me.columnAcEInvoiceItemTaxTypeID = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID)
            Me.columnAcEInvoiceItemOriginCountryID = New Global.System.Data.DataColumn("AcEInvoiceItemOriginCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemOriginCountryID)
            Me.columnIsStockForceEInvoice = New Global.System.Data.DataColumn("IsStockForceEInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockForceEInvoice)
            Me.columnAcEInvoiceItemClassificationDesc = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationDesc)
            Me.columnAcEInvoiceItemTaxTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc)
            Me.columnAcEInvoiceItemOriginCountryDesc = New Global.System.Data.DataColumn("AcEInvoiceItemOriginCountryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemOriginCountryDesc)
            Me.columnAcStockUOMIDVolume = New Global.System.Data.DataColumn("AcStockUOMIDVolume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDVolume)
            Me.columnStockVolume = New Global.System.Data.DataColumn("StockVolume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockVolume)
            Me.columnStockIsServiceReminder = New Global.System.Data.DataColumn("StockIsServiceReminder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsServiceReminder)
            Me.columnStockIsBatchControl = New Global.System.Data.DataColumn("StockIsBatchControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsBatchControl)
            Me.columnIsBatchExpiryRequired = New Global.System.Data.DataColumn("IsBatchExpiryRequired", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBatchExpiryRequired)
            Me.columnAcStockBatchSellMethodID = New Global.System.Data.DataColumn("AcStockBatchSellMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBatchSellMethodID)
            Me.columnStockTakeAwayCharge = New Global.System.Data.DataColumn("StockTakeAwayCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockTakeAwayCharge)
            Me.columnPOQuantity = New Global.System.Data.DataColumn("POQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOQuantity)
            Me.columnSOQuantity = New Global.System.Data.DataColumn("SOQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOQuantity)
            Me.columnAcStockDepartmentID = New Global.System.Data.DataColumn("AcStockDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.columnAcStockDepartmentDesc = New Global.System.Data.DataColumn("AcStockDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentDesc)
            Me.columnStockDepartmentFullDescription = New Global.System.Data.DataColumn("StockDepartmentFullDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDepartmentFullDescription)
            Me.columnAcStockBatchSellMethodPOSID = New Global.System.Data.DataColumn("AcStockBatchSellMethodPOSID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBatchSellMethodPOSID)
            Me.columnEInvoiceIsNotApplicable = New Global.System.Data.DataColumn("EInvoiceIsNotApplicable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsNotApplicable)
            Me.columnOpticalLensType = New Global.System.Data.DataColumn("OpticalLensType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpticalLensType)
            Me.columnAcEInvoiceItemUnitTypeID = New Global.System.Data.DataColumn("AcEInvoiceItemUnitTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemUnitTypeID)
            Me.columnAcEInvoiceItemUnitTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemUnitTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemUnitTypeDesc)
            Me.columnStockPrice1GrossProfitMarginPercent = New Global.System.Data.DataColumn("StockPrice1GrossProfitMarginPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPrice1GrossProfitMarginPercent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_AcStockCompany", New Global.System.Data.DataColumn() {Me.columnAcStockCompanyID}, true))
            Me.columnAcStockCompanyID.AllowDBNull = false
            Me.columnAcStockCompanyID.Unique = true
            Me.columnAcStockCompanyID.Caption = "Record ID"
            Me.columnAcStockCompanyID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockDescription1.AllowDBNull = false
            Me.columnStockDescription1.Caption = "Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockDescription2.Caption = "Description 2"
            Me.columnStockDescription2.MaxLength = 100
            Me.columnStockGovernmentTaxRate.AllowDBNull = false
            Me.columnStockGovernmentTaxRate.Caption = "Government Tax Rate"
            Me.columnStockNotes.Caption = "Notes"
            Me.columnStockUOMRate.AllowDBNull = false
            Me.columnStockUOMRate.Caption = "UOM Rate"
            Me.columnStockCost.AllowDBNull = false
            Me.columnStockCost.Caption = "Cost"
            Me.columnStockPrice1.AllowDBNull = false
            Me.columnStockPrice1.Caption = "Price 1"
            Me.columnStockPrice2.AllowDBNull = false
            Me.columnStockPrice2.Caption = "Price 2"
            Me.columnStockPrice3.AllowDBNull = false
            Me.columnStockPrice3.Caption = "Price 3"
            Me.columnStockPrice4.AllowDBNull = false
            Me.columnStockPrice4.Caption = "Price 4"
            Me.columnStockPrice5.AllowDBNull = false
            Me.columnStockPrice5.Caption = "Price 5"
            Me.columnAcCostingMethodID.AllowDBNull = false
            Me.columnAcCostingMethodID.Caption = "Costing Method ID"
            Me.columnAcCostingMethodID.MaxLength = 20
            Me.columnStockBarcode.AllowDBNull = false
            Me.columnStockBarcode.Caption = "Barcode"
            Me.columnStockBarcode.MaxLength = 40
            Me.columnAcStockBrandID.AllowDBNull = false
            Me.columnAcStockBrandID.Caption = "Brand ID"
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockCategoryID.AllowDBNull = false
            Me.columnAcStockCategoryID.Caption = "Category ID"
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockGroupID.AllowDBNull = false
            Me.columnAcStockGroupID.Caption = "Group ID"
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockColorID.AllowDBNull = false
            Me.columnAcStockColorID.Caption = "Color ID"
            Me.columnAcStockColorID.MaxLength = 20
            Me.columnAcStockSizeID.AllowDBNull = false
            Me.columnAcStockSizeID.Caption = "Size ID"
            Me.columnAcStockSizeID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.AllowDBNull = false
            Me.columnAcStockUDGroup1ID.Caption = "UD Group 1 ID"
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.AllowDBNull = false
            Me.columnAcStockUDGroup2ID.Caption = "UD Group 2 ID"
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.AllowDBNull = false
            Me.columnAcStockUDGroup3ID.Caption = "UD Group 3 ID"
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnStockIsNotAllowDiscount.AllowDBNull = false
            Me.columnStockIsNotAllowDiscount.Caption = "Is Not Allowed Discount"
            Me.columnStockIsNotAllowDiscount.MaxLength = 1
            Me.columnStockIsActive.AllowDBNull = false
            Me.columnStockIsActive.Caption = "Is Active"
            Me.columnStockIsActive.MaxLength = 1
            Me.columnStockIsOpenPrice.AllowDBNull = false
            Me.columnStockIsOpenPrice.Caption = "Is Open Price"
            Me.columnStockIsOpenPrice.MaxLength = 1
            Me.columnStockIsWeightItem.AllowDBNull = false
            Me.columnStockIsWeightItem.Caption = "Is Weight Item"
            Me.columnStockIsWeightItem.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnStockArticleNo.MaxLength = 40
            Me.columnPriceSellAlertLevelMinValue.AllowDBNull = false
            Me.columnPriceSellAlertLevelMinValue.Caption = "Price Sell Alert Level Min Value"
            Me.columnPriceSellAlertLevelMaxValue.AllowDBNull = false
            Me.columnPriceSellAlertLevelMaxValue.Caption = "Price Sell Alert Level Max Value"
            Me.columnPricePurchaseAlertLevelMinValue.AllowDBNull = false
            Me.columnPricePurchaseAlertLevelMinValue.Caption = "Price Purchase Alert Level Min Value"
            Me.columnPricePurchaseAlertLevelMaxValue.AllowDBNull = false
            Me.columnPricePurchaseAlertLevelMaxValue.Caption = "Price Purchase Alert Level Max Value"
            Me.columnQuantityAlertLevelOnSell.AllowDBNull = false
            Me.columnQuantityAlertLevelOnSell.Caption = "Quantity Alert Level On Sell"
            Me.columnQuantityAlertLevelOnPurchase.AllowDBNull = false
            Me.columnQuantityAlertLevelOnPurchase.Caption = "Quantity Alert Level On Purchase"
            Me.columnQuantityMinimumLevel.AllowDBNull = false
            Me.columnQuantityMinimumLevel.Caption = "Minimum Quantity"
            Me.columnQuantityMaximumLevel.AllowDBNull = false
            Me.columnQuantityMaximumLevel.Caption = "Maximum Quantity"
            Me.columnQuantityReorderLevel.AllowDBNull = false
            Me.columnQuantityReorderLevel.Caption = "Quantity Reorder Level"
            Me.columnQuantityReoderDefaultValue.AllowDBNull = false
            Me.columnQuantityReoderDefaultValue.Caption = "Quantity Reoder Default Value"
            Me.columnQuantityNormalLevel.AllowDBNull = false
            Me.columnQuantityNormalLevel.Caption = "Quantity Normal Level"
            Me.columnIsEnablePriceSellAlertLevelMin.AllowDBNull = false
            Me.columnIsEnablePriceSellAlertLevelMin.Caption = "Is Enable Price Sell Alert Level Min"
            Me.columnIsEnablePriceSellAlertLevelMin.MaxLength = 1
            Me.columnIsEnablePriceSellAlertLevelMax.AllowDBNull = false
            Me.columnIsEnablePriceSellAlertLevelMax.Caption = "Is Enable Price Sell Alert Level Max"
            Me.columnIsEnablePriceSellAlertLevelMax.MaxLength = 1
            Me.columnIsEnablePricePurchaseAlertLevelMin.AllowDBNull = false
            Me.columnIsEnablePricePurchaseAlertLevelMin.Caption = "Is Enable Price Purchase Alert Level Min"
            Me.columnIsEnablePricePurchaseAlertLevelMin.MaxLength = 1
            Me.columnIsEnablePricePurchaseAlertLevelMax.AllowDBNull = false
            Me.columnIsEnablePricePurchaseAlertLevelMax.Caption = "Is Enable Price Purchase Alert Level Max"
            Me.columnIsEnablePricePurchaseAlertLevelMax.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnSell.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnSell.Caption = "Is Enable Quantity Alert Level On Sell"
            Me.columnIsEnableQuantityAlertLevelOnSell.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnPurchase.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnPurchase.Caption = "Is Enable Quantity Alert Level On Purchase"
            Me.columnIsEnableQuantityAlertLevelOnPurchase.MaxLength = 1
            Me.columnStockIsAutoBOM.AllowDBNull = false
            Me.columnStockIsAutoBOM.Caption = "Stock Is Auto BOM"
            Me.columnStockIsAutoBOM.MaxLength = 1
            Me.columnStockIsConsignIn.AllowDBNull = false
            Me.columnStockIsConsignIn.Caption = "Stock Is Consign In"
            Me.columnStockIsConsignIn.MaxLength = 1
            Me.columnStockISBN.Caption = "ISBN"
            Me.columnStockISBN.MaxLength = 30
            Me.columnAcStockUOMIDBaseID.AllowDBNull = false
            Me.columnAcStockUOMIDBaseID.Caption = "Base UOM ID"
            Me.columnAcStockUOMIDBaseID.MaxLength = 20
            Me.columnAcTaxIDSupply.AllowDBNull = false
            Me.columnAcTaxIDSupply.Caption = "Supply Tax Code (GST)"
            Me.columnAcTaxIDSupply.MaxLength = 20
            Me.columnAcTaxIDPurchase.AllowDBNull = false
            Me.columnAcTaxIDPurchase.Caption = "Purchase Tax Code (GST)"
            Me.columnAcTaxIDPurchase.MaxLength = 20
            Me.columnStockIsGSTInclusive.AllowDBNull = false
            Me.columnStockIsGSTInclusive.Caption = "GST Inclusive - Price 1"
            Me.columnIsEnableServiceCharge.AllowDBNull = false
            Me.columnIsEnableServiceCharge.Caption = "Is Enable Service Charge"
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.AllowDBNull = false
            Me.columnAcStockUDGroup1Desc.Caption = "UD Group 1 Description"
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUOMDesc.AllowDBNull = false
            Me.columnAcStockUOMDesc.Caption = "UOM Description"
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockUOMDescBase.AllowDBNull = false
            Me.columnAcStockUOMDescBase.Caption = "Base UOM Description"
            Me.columnAcStockUOMDescBase.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.AllowDBNull = false
            Me.columnAcStockUDGroup2Desc.Caption = "UD Group 2 Description"
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.AllowDBNull = false
            Me.columnAcStockUDGroup3Desc.Caption = "UD Group 3 Description"
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnAcStockBrandDesc.AllowDBNull = false
            Me.columnAcStockBrandDesc.Caption = "Brand Description"
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.AllowDBNull = false
            Me.columnAcStockCategoryDesc.Caption = "Category Description"
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockColorDesc.AllowDBNull = false
            Me.columnAcStockColorDesc.Caption = "Color Description"
            Me.columnAcStockColorDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.AllowDBNull = false
            Me.columnAcStockGroupDesc.Caption = "Group Description"
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockSizeDesc.AllowDBNull = false
            Me.columnAcStockSizeDesc.Caption = "Size Description"
            Me.columnAcStockSizeDesc.MaxLength = 100
            Me.columnAcCostingMethodDesc.AllowDBNull = false
            Me.columnAcCostingMethodDesc.Caption = "Costing Method Description"
            Me.columnAcCostingMethodDesc.MaxLength = 100
            Me.columnAcTaxDescSupply.AllowDBNull = false
            Me.columnAcTaxDescSupply.Caption = "Supply Tax Description (GST)"
            Me.columnAcTaxDescSupply.MaxLength = 300
            Me.columnAcTaxDescPurchase.AllowDBNull = false
            Me.columnAcTaxDescPurchase.Caption = "Purchase Tax Description (GST)"
            Me.columnAcTaxDescPurchase.MaxLength = 300
            Me.columnAcStockGLPostingID.AllowDBNull = false
            Me.columnAcStockGLPostingID.Caption = "Stock GL Posting ID"
            Me.columnAcStockGLPostingID.MaxLength = 20
            Me.columnAcStockGLPostingDesc.Caption = "Description"
            Me.columnAcStockGLPostingDesc.MaxLength = 100
            Me.columnAccountNoSales.Caption = "Sales Account"
            Me.columnAccountNoSales.MaxLength = 20
            Me.columnAccountNoSalesReturn.Caption = "Sales Return Account"
            Me.columnAccountNoSalesReturn.MaxLength = 20
            Me.columnAccountNoPurchase.Caption = "Purchase Account"
            Me.columnAccountNoPurchase.MaxLength = 20
            Me.columnAccountNoPurchaseReturn.Caption = "Purchase Return Account"
            Me.columnAccountNoPurchaseReturn.MaxLength = 20
            Me.columnAccountDescSales.Caption = "Sales Account Description"
            Me.columnAccountDescSales.MaxLength = 100
            Me.columnAccountDescSalesReturn.Caption = "Sales Return Account Description"
            Me.columnAccountDescSalesReturn.MaxLength = 100
            Me.columnAccountDescPurchase.Caption = "Purchase Account Description"
            Me.columnAccountDescPurchase.MaxLength = 100
            Me.columnAccountDescPurchaseReturn.Caption = "Purchase Return Account Description"
            Me.columnAccountDescPurchaseReturn.MaxLength = 100
            Me.columnStockRootUomCost.AllowDBNull = false
            Me.columnStockRootUomCost.Caption = "Root Uom Cost"
            Me.columnStockRootUomRate.AllowDBNull = false
            Me.columnStockRootUomRate.Caption = "Root UOM Rate"
            Me.columnStockBalanceQuantity.Caption = "Balance Quantity (UOM)"
            Me.columnStockReferenceCost.AllowDBNull = false
            Me.columnStockReferenceCost.Caption = "Reference Cost"
            Me.columnStockReferenceCost.DefaultValue = CType(0,Decimal)
            Me.columnAcStockTypeID.AllowDBNull = false
            Me.columnAcStockTypeID.Caption = "Stock Type"
            Me.columnAcStockTypeID.DefaultValue = "STOCK"
            Me.columnAcStockTypeID.MaxLength = 20
            Me.columnStockPrice2IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice2IsGSTInclusive.Caption = "GST Inclusive - Price 2"
            Me.columnStockPrice2IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice3IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice3IsGSTInclusive.Caption = "GST Inclusive - Price 3"
            Me.columnStockPrice3IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice4IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice4IsGSTInclusive.Caption = "GST Inclusive - Price 4"
            Me.columnStockPrice4IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice5IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice5IsGSTInclusive.Caption = "GST Inclusive - Price 5"
            Me.columnStockPrice5IsGSTInclusive.MaxLength = 1
            Me.columnIsStockNotesAddToSales.AllowDBNull = false
            Me.columnIsStockNotesAddToSales.Caption = "Add Stock Notes to Sales"
            Me.columnIsStockNotesAddToSales.MaxLength = 1
            Me.columnStockIsOpenQuantity.AllowDBNull = false
            Me.columnStockIsOpenQuantity.Caption = "Is Open Quantity"
            Me.columnStockIsOpenQuantity.MaxLength = 1
            Me.columnStockIsSerialNumber.AllowDBNull = false
            Me.columnStockIsSerialNumber.Caption = "Serial Number Stock"
            Me.columnStockIsSerialNumber.DefaultValue = "N"
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnCommissionByAmountStockPrice1.AllowDBNull = false
            Me.columnCommissionByAmountStockPrice1.Caption = "Commission by Amount (Price 1)"
            Me.columnCommissionByAmountStockPrice1.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByAmountStockPrice2.AllowDBNull = false
            Me.columnCommissionByAmountStockPrice2.Caption = "Commission by Amount (Price 2)"
            Me.columnCommissionByAmountStockPrice2.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByAmountStockPrice3.AllowDBNull = false
            Me.columnCommissionByAmountStockPrice3.Caption = "Commission by Amount (Price 3)"
            Me.columnCommissionByAmountStockPrice3.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByAmountStockPrice4.AllowDBNull = false
            Me.columnCommissionByAmountStockPrice4.Caption = "Commission by Amount (Price 4)"
            Me.columnCommissionByAmountStockPrice4.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByAmountStockPrice5.AllowDBNull = false
            Me.columnCommissionByAmountStockPrice5.Caption = "Commission by Amount (Price 5)"
            Me.columnCommissionByAmountStockPrice5.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByPercentStockPrice1.AllowDBNull = false
            Me.columnCommissionByPercentStockPrice1.Caption = "Commission by Percent (Price 1)"
            Me.columnCommissionByPercentStockPrice1.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByPercentStockPrice2.AllowDBNull = false
            Me.columnCommissionByPercentStockPrice2.Caption = "Commission by Percent (Price 2)"
            Me.columnCommissionByPercentStockPrice2.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByPercentStockPrice3.AllowDBNull = false
            Me.columnCommissionByPercentStockPrice3.Caption = "Commission by Percent (Price 3)"
            Me.columnCommissionByPercentStockPrice3.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByPercentStockPrice4.AllowDBNull = false
            Me.columnCommissionByPercentStockPrice4.Caption = "Commission by Percent (Price 4)"
            Me.columnCommissionByPercentStockPrice4.DefaultValue = CType(0,Decimal)
            Me.columnCommissionByPercentStockPrice5.AllowDBNull = false
            Me.columnCommissionByPercentStockPrice5.Caption = "Commission by Percent (Price 5)"
            Me.columnCommissionByPercentStockPrice5.DefaultValue = CType(0,Decimal)
            Me.columnStockPriceMarkupByPercent.AllowDBNull = false
            Me.columnStockPriceMarkupByPercent.Caption = "Price Markup by Percent"
            Me.columnStockPriceMarkupByPercent.DefaultValue = CType(0,Decimal)
            Me.columnStockPrice1ProfitMarginPercent.AllowDBNull = false
            Me.columnStockPrice1ProfitMarginPercent.Caption = "Price 1 Profit Margin (%)"
            Me.columnStockPrice1ProfitMarginPercent.DefaultValue = CType(0,Decimal)
            Me.columnStockPrice2ProfitMarginPercent.AllowDBNull = false
            Me.columnStockPrice2ProfitMarginPercent.Caption = "Price 2 Profit Margin (%)"
            Me.columnStockPrice2ProfitMarginPercent.DefaultValue = CType(0,Decimal)
            Me.columnStockPrice3ProfitMarginPercent.AllowDBNull = false
            Me.columnStockPrice3ProfitMarginPercent.Caption = "Price 3 Profit Margin (%)"
            Me.columnStockPrice3ProfitMarginPercent.DefaultValue = CType(0,Decimal)
            Me.columnStockPrice4ProfitMarginPercent.AllowDBNull = false
            Me.columnStockPrice4ProfitMarginPercent.Caption = "Price 4 Profit Margin (%)"
            Me.columnStockPrice4ProfitMarginPercent.DefaultValue = CType(0,Decimal)
            Me.columnStockPrice5ProfitMarginPercent.AllowDBNull = false
            Me.columnStockPrice5ProfitMarginPercent.Caption = "Price 5 Profit Margin (%)"
            Me.columnStockPrice5ProfitMarginPercent.DefaultValue = CType(0,Decimal)
            Me.columnStockPriceMarkupOption.AllowDBNull = false
            Me.columnStockPriceMarkupOption.Caption = "Price Markup Option"
            Me.columnStockPriceMarkupOption.DefaultValue = "SYSTEM COST"
            Me.columnStockPriceMarkupOption.MaxLength = 20
            Me.columnStockDimensionHeight.AllowDBNull = false
            Me.columnStockDimensionHeight.Caption = "Height (H)"
            Me.columnStockDimensionHeight.DefaultValue = CType(0,Decimal)
            Me.columnStockDimensionWidth.AllowDBNull = false
            Me.columnStockDimensionWidth.Caption = "Width  (W)"
            Me.columnStockDimensionWidth.DefaultValue = CType(0,Decimal)
            Me.columnStockDimensionLength.AllowDBNull = false
            Me.columnStockDimensionLength.Caption = "Length (L)"
            Me.columnStockDimensionLength.DefaultValue = CType(0,Decimal)
            Me.columnAcStockUOMIDDimension.AllowDBNull = false
            Me.columnAcStockUOMIDDimension.Caption = "Dimension Uom (L x H x W)"
            Me.columnAcStockUOMIDDimension.MaxLength = 20
            Me.columnStockWeight.AllowDBNull = false
            Me.columnStockWeight.Caption = "Weight"
            Me.columnStockWeight.DefaultValue = CType(0,Decimal)
            Me.columnAcStockUOMIDWeight.AllowDBNull = false
            Me.columnAcStockUOMIDWeight.Caption = "Weight Uom"
            Me.columnAcStockUOMIDWeight.MaxLength = 20
            Me.columnAcStockUOMIDWeighingType.AllowDBNull = false
            Me.columnAcStockUOMIDWeighingType.Caption = "Weighing Type Uom"
            Me.columnAcStockUOMIDWeighingType.MaxLength = 20
            Me.columnStockExtraRemark1.Caption = "Extra Remark 1"
            Me.columnStockExtraRemark1.MaxLength = 100
            Me.columnStockExtraRemark2.Caption = "Extra Remark 2"
            Me.columnStockExtraRemark2.MaxLength = 100
            Me.columnStockExtraRemark3.Caption = "Extra Remark 3"
            Me.columnStockExtraRemark3.MaxLength = 100
            Me.columnStockExtraRemark4.Caption = "Extra Remark 4"
            Me.columnStockExtraRemark4.MaxLength = 100
            Me.columnAccountNoSalesDiscount.Caption = "Sales Discount Account"
            Me.columnAccountNoSalesDiscount.MaxLength = 20
            Me.columnAccountNoPurchaseDiscount.Caption = "Purchase Discount Account"
            Me.columnAccountNoPurchaseDiscount.MaxLength = 20
            Me.columnAccountDescSalesDiscount.Caption = "Sales Discount Account Description"
            Me.columnAccountDescSalesDiscount.MaxLength = 100
            Me.columnAccountDescPurchaseDiscount.Caption = "Purchase Discount Account Description"
            Me.columnAccountDescPurchaseDiscount.MaxLength = 100
            Me.columnAcTaxIDSupplySST.AllowDBNull = false
            Me.columnAcTaxIDSupplySST.Caption = "Supply Tax Code (SST)"
            Me.columnAcTaxIDSupplySST.MaxLength = 20
            Me.columnAcTaxDescSupplySST.AllowDBNull = false
            Me.columnAcTaxDescSupplySST.Caption = "Supply Tax Description (SST)"
            Me.columnAcTaxDescSupplySST.MaxLength = 300
            Me.columnAcTaxIDPurchaseSST.AllowDBNull = false
            Me.columnAcTaxIDPurchaseSST.Caption = "Purchase Tax Code (SST)"
            Me.columnAcTaxIDPurchaseSST.MaxLength = 20
            Me.columnAcTaxDescPurchaseSST.AllowDBNull = false
            Me.columnAcTaxDescPurchaseSST.Caption = "Purchase Tax Description (SST)"
            Me.columnAcTaxDescPurchaseSST.MaxLength = 300
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnAcTariffDesc.Caption = "Tariff Description"
            Me.columnAcTariffDesc.MaxLength = 300
            Me.columnIsStockNotesAddToPurchase.AllowDBNull = false
            Me.columnIsStockNotesAddToPurchase.Caption = "Add Stock Notes to Purchase"
            Me.columnIsStockNotesAddToPurchase.MaxLength = 1
            Me.columnStockNotesPurchase.Caption = "Stock Notes (Purchase)"
            Me.columnIsStockPOSImageExists.AllowDBNull = false
            Me.columnIsStockPOSImageExists.Caption = "Is Stock POS Image Exists"
            Me.columnIsStockPOSImageExists.DefaultValue = "N"
            Me.columnIsStockPOSImageExists.MaxLength = 1
            Me.columnIsOmniChannelStockLazada.AllowDBNull = false
            Me.columnIsOmniChannelStockLazada.Caption = "Omni Channel Stock - Lazada"
            Me.columnIsOmniChannelStockLazada.DefaultValue = "N"
            Me.columnIsOmniChannelStockLazada.MaxLength = 1
            Me.columnIsOmniChannelStockShopee.AllowDBNull = false
            Me.columnIsOmniChannelStockShopee.Caption = "Omni Channel Stock - Shopee"
            Me.columnIsOmniChannelStockShopee.DefaultValue = "N"
            Me.columnIsOmniChannelStockShopee.MaxLength = 1
            Me.columnIsOmniChannelStockCalteVan.AllowDBNull = false
            Me.columnIsOmniChannelStockCalteVan.Caption = "Omni Channel Stock - CalteVan"
            Me.columnIsOmniChannelStockCalteVan.DefaultValue = "N"
            Me.columnIsOmniChannelStockCalteVan.MaxLength = 1
            Me.columnIsOmniChannelStockCalteVanERP.AllowDBNull = false
            Me.columnIsOmniChannelStockCalteVanERP.Caption = "Omni Channel Stock - CalteVan ERP"
            Me.columnIsOmniChannelStockCalteVanERP.DefaultValue = "N"
            Me.columnIsOmniChannelStockCalteVanERP.MaxLength = 1
            Me.columnIsOmniChannelStockShoppe2Go.AllowDBNull = false
            Me.columnIsOmniChannelStockShoppe2Go.Caption = "Omni Channel Stock - Shoppe2Go"
            Me.columnIsOmniChannelStockShoppe2Go.DefaultValue = "N"
            Me.columnIsOmniChannelStockShoppe2Go.MaxLength = 1
            Me.columnIsOmniChannelStockBillX.AllowDBNull = false
            Me.columnIsOmniChannelStockBillX.Caption = "Omni Channel Stock - Bill-X"
            Me.columnIsOmniChannelStockBillX.DefaultValue = "N"
            Me.columnIsOmniChannelStockBillX.MaxLength = 1
            Me.columnIsOmniChannelStockO2OEcommerce.AllowDBNull = false
            Me.columnIsOmniChannelStockO2OEcommerce.Caption = "Omni Channel Stock - O2O Ecommerce"
            Me.columnIsOmniChannelStockO2OEcommerce.DefaultValue = "N"
            Me.columnIsOmniChannelStockO2OEcommerce.MaxLength = 1
            Me.columnStockExtraText01.Caption = "Stock Extra Text 01"
            Me.columnStockExtraText02.Caption = "Stock Extra Text 02"
            Me.columnStockExtraText03.Caption = "Stock Extra Text 03"
            Me.columnStockExtraText04.Caption = "Stock Extra Text 04"
            Me.columnStockExtraText05.Caption = "Stock Extra Text 05"
            Me.columnStockExtraText06.Caption = "Stock Extra Text 06"
            Me.columnStockExtraText07.Caption = "Stock Extra Text 07"
            Me.columnStockExtraText08.Caption = "Stock Extra Text 08"
            Me.columnStockExtraText09.Caption = "Stock Extra Text 09"
            Me.columnStockExtraText10.Caption = "Stock Extra Text 10"
            Me.columnStockExtraMemo01.Caption = "Stock Extra Memo 01"
            Me.columnStockExtraMemo02.Caption = "Stock Extra Memo 02"
            Me.columnStockExtraMemo03.Caption = "Stock Extra Memo 03"
            Me.columnStockExtraMemo04.Caption = "Stock Extra Memo 04"
            Me.columnStockExtraMemo05.Caption = "Stock Extra Memo 05"
            Me.columnStockExtraMemo06.Caption = "Stock Extra Memo 06"
            Me.columnStockExtraMemo07.Caption = "Stock Extra Memo 07"
            Me.columnStockExtraMemo08.Caption = "Stock Extra Memo 08"
            Me.columnStockExtraMemo09.Caption = "Stock Extra Memo 09"
            Me.columnStockExtraMemo10.Caption = "Stock Extra Memo 10"
            Me.columnStockExtraNumber01.Caption = "Stock Extra Number 01"
            Me.columnStockExtraNumber02.Caption = "Stock Extra Number 02"
            Me.columnStockExtraNumber03.Caption = "Stock Extra Number 03"
            Me.columnStockExtraNumber04.Caption = "Stock Extra Number 04"
            Me.columnStockExtraNumber05.Caption = "Stock Extra Number 05"
            Me.columnStockExtraNumber06.Caption = "Stock Extra Number 06"
            Me.columnStockExtraNumber07.Caption = "Stock Extra Number 07"
            Me.columnStockExtraNumber08.Caption = "Stock Extra Number 08"
            Me.columnStockExtraNumber09.Caption = "Stock Extra Number 09"
            Me.columnStockExtraNumber10.Caption = "Stock Extra Number 10"
            Me.columnStockExtraDate01.Caption = "Stock Extra Date 01"
            Me.columnStockExtraDate02.Caption = "Stock Extra Date 02"
            Me.columnStockExtraDate03.Caption = "Stock Extra Date 03"
            Me.columnStockExtraDate04.Caption = "Stock Extra Date 04"
            Me.columnStockExtraDate05.Caption = "Stock Extra Date 05"
            Me.columnStockExtraDate06.Caption = "Stock Extra Date 06"
            Me.columnStockExtraDate07.Caption = "Stock Extra Date 07"
            Me.columnStockExtraDate08.Caption = "Stock Extra Date 08"
            Me.columnStockExtraDate09.Caption = "Stock Extra Date 09"
            Me.columnStockExtraDate10.Caption = "Stock Extra Date 10"
            Me.columnAcStockExtraGroup01ID.Caption = "Stock Extra Group 01 ID"
            Me.columnAcStockExtraGroup01ID.MaxLength = 40
            Me.columnAcStockExtraGroup02ID.Caption = "Stock Extra Group 02 ID"
            Me.columnAcStockExtraGroup02ID.MaxLength = 40
            Me.columnAcStockExtraGroup03ID.Caption = "Stock Extra Group 03 ID"
            Me.columnAcStockExtraGroup03ID.MaxLength = 40
            Me.columnAcStockExtraGroup04ID.Caption = "Stock Extra Group 04 ID"
            Me.columnAcStockExtraGroup04ID.MaxLength = 40
            Me.columnAcStockExtraGroup05ID.Caption = "Stock Extra Group 05 ID"
            Me.columnAcStockExtraGroup05ID.MaxLength = 40
            Me.columnAcStockExtraGroup06ID.Caption = "Stock Extra Group 06 ID"
            Me.columnAcStockExtraGroup06ID.MaxLength = 40
            Me.columnAcStockExtraGroup07ID.Caption = "Stock Extra Group 07 ID"
            Me.columnAcStockExtraGroup07ID.MaxLength = 40
            Me.columnAcStockExtraGroup08ID.Caption = "Stock Extra Group 08 ID"
            Me.columnAcStockExtraGroup08ID.MaxLength = 40
            Me.columnAcStockExtraGroup09ID.Caption = "Stock Extra Group 09 ID"
            Me.columnAcStockExtraGroup09ID.MaxLength = 40
            Me.columnAcStockExtraGroup10ID.Caption = "Stock Extra Group 10 ID"
            Me.columnAcStockExtraGroup10ID.MaxLength = 40
            Me.columnAcStockExtraGroup01Desc.Caption = "Stock Extra Group 01 Description"
            Me.columnAcStockExtraGroup01Desc.MaxLength = 100
            Me.columnAcStockExtraGroup02Desc.Caption = "Stock Extra Group 02 Description"
            Me.columnAcStockExtraGroup02Desc.MaxLength = 100
            Me.columnAcStockExtraGroup03Desc.Caption = "Stock Extra Group 03 Description"
            Me.columnAcStockExtraGroup03Desc.MaxLength = 100
            Me.columnAcStockExtraGroup04Desc.Caption = "Stock Extra Group 04 Description"
            Me.columnAcStockExtraGroup04Desc.MaxLength = 100
            Me.columnAcStockExtraGroup05Desc.Caption = "Stock Extra Group 05 Description"
            Me.columnAcStockExtraGroup05Desc.MaxLength = 100
            Me.columnAcStockExtraGroup06Desc.Caption = "Stock Extra Group 06 Description"
            Me.columnAcStockExtraGroup06Desc.MaxLength = 100
            Me.columnAcStockExtraGroup07Desc.Caption = "Stock Extra Group 07 Description"
            Me.columnAcStockExtraGroup07Desc.MaxLength = 100
            Me.columnAcStockExtraGroup08Desc.Caption = "Stock Extra Group 08 Description"
            Me.columnAcStockExtraGroup08Desc.MaxLength = 100
            Me.columnAcStockExtraGroup09Desc.Caption = "Stock Extra Group 09 Description"
            Me.columnAcStockExtraGroup09Desc.MaxLength = 100
            Me.columnAcStockExtraGroup10Desc.Caption = "Stock Extra Group 10 Description"
            Me.columnAcStockExtraGroup10Desc.MaxLength = 100
            Me.columnIsEnablePOSScan.AllowDBNull = false
            Me.columnIsEnablePOSScan.Caption = "Enable POS Scan"
            Me.columnIsEnablePOSScan.MaxLength = 1
            Me.columnIsStockBindToSalesmanCustomer.AllowDBNull = false
            Me.columnIsStockBindToSalesmanCustomer.Caption = "Is Stock Bind To Salesman Customer"
            Me.columnIsStockBindToSalesmanCustomer.MaxLength = 1
            Me.columnMRAgreement.Caption = "Agreement"
            Me.columnMRAgreement.MaxLength = 20
            Me.columnMRModel.Caption = "Model"
            Me.columnMRModel.MaxLength = 20
            Me.columnMRInvNo.Caption = "Doc Reference"
            Me.columnMRInvNo.MaxLength = 20
            Me.columnMRDateInstalled.Caption = "Date Installed"
            Me.columnMRDateEffective.Caption = "Date Effective"
            Me.columnMRDateExpired.Caption = "Date Expired"
            Me.columnMRWarrantyPeriod.Caption = "Warranty Period"
            Me.columnMRWarrantyPeriod.MaxLength = 20
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnShipToAddress1.Caption = "Ship To Address 1"
            Me.columnShipToAddress1.MaxLength = 100
            Me.columnShipToAddress2.Caption = "Ship To Address 2"
            Me.columnShipToAddress2.MaxLength = 100
            Me.columnShipToAddress3.Caption = "Ship To Address 3"
            Me.columnShipToAddress3.MaxLength = 100
            Me.columnShipToAddress4.Caption = "Ship To Address 4"
            Me.columnShipToAddress4.MaxLength = 100
            Me.columnShipToPhone1.Caption = "Ship To Phone 1"
            Me.columnShipToPhone1.MaxLength = 100
            Me.columnShipToContact1.Caption = "Ship To Contact 1"
            Me.columnShipToContact1.MaxLength = 100
            Me.columnMRRentalFees.AllowDBNull = false
            Me.columnMRRentalFees.Caption = "Rental Fees"
            Me.columnMRCalculationMethod.AllowDBNull = false
            Me.columnMRCalculationMethod.Caption = "Calculation Method"
            Me.columnMRBillingDay.AllowDBNull = false
            Me.columnMRBillingDay.Caption = "Billing Day"
            Me.columnStockIsMeterReading.AllowDBNull = false
            Me.columnStockIsMeterReading.Caption = "Stock Is Meter Reading"
            Me.columnStockIsMeterReading.MaxLength = 1
            Me.columnAcEInvoiceItemClassificationID.AllowDBNull = false
            Me.columnAcEInvoiceItemClassificationID.Caption = "Item Classification ID (E-Invoice)"
            Me.columnAcEInvoiceItemClassificationID.MaxLength = 20
            Me.columnAcEInvoiceItemTaxTypeID.AllowDBNull = false
            Me.columnAcEInvoiceItemTaxTypeID.Caption = "Item Tax Type ID (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeID.MaxLength = 20
            Me.columnAcEInvoiceItemOriginCountryID.Caption = "Item Origin Country (E-Invoice)"
            Me.columnAcEInvoiceItemOriginCountryID.MaxLength = 20
            Me.columnIsStockForceEInvoice.AllowDBNull = false
            Me.columnIsStockForceEInvoice.Caption = "Is Stock Force E-Invoice"
            Me.columnIsStockForceEInvoice.DefaultValue = "N"
            Me.columnIsStockForceEInvoice.MaxLength = 1
            Me.columnAcEInvoiceItemClassificationDesc.AllowDBNull = false
            Me.columnAcEInvoiceItemClassificationDesc.Caption = "Item Classification Description (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc.AllowDBNull = false
            Me.columnAcEInvoiceItemTaxTypeDesc.Caption = "Item Tax Type Description (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc.MaxLength = 100
            Me.columnAcEInvoiceItemOriginCountryDesc.Caption = "Item Origin Country Description (E-Invoice)"
            Me.columnAcEInvoiceItemOriginCountryDesc.MaxLength = 100
            Me.columnAcStockUOMIDVolume.AllowDBNull = false
            Me.columnAcStockUOMIDVolume.Caption = "Volume UOM ID"
            Me.columnAcStockUOMIDVolume.MaxLength = 20
            Me.columnStockVolume.AllowDBNull = false
            Me.columnStockVolume.Caption = "Stock Volume"
            Me.columnStockIsServiceReminder.AllowDBNull = false
            Me.columnStockIsServiceReminder.Caption = "Stock Is Service Reminder"
            Me.columnStockIsServiceReminder.MaxLength = 1
            Me.columnStockIsBatchControl.AllowDBNull = false
            Me.columnStockIsBatchControl.Caption = "Stock Is Batch Control"
            Me.columnStockIsBatchControl.MaxLength = 1
            Me.columnIsBatchExpiryRequired.AllowDBNull = false
            Me.columnIsBatchExpiryRequired.MaxLength = 1
            Me.columnAcStockBatchSellMethodID.AllowDBNull = false
            Me.columnAcStockBatchSellMethodID.Caption = "Stock Batch Sell Method ID"
            Me.columnAcStockBatchSellMethodID.MaxLength = 20
            Me.columnStockTakeAwayCharge.AllowDBNull = false
            Me.columnPOQuantity.Caption = "PO Quantity (UOM)"
            Me.columnSOQuantity.Caption = "SO Quantity (UOM)"
            Me.columnAcStockDepartmentID.AllowDBNull = false
            Me.columnAcStockDepartmentID.MaxLength = 100
            Me.columnAcStockDepartmentDesc.AllowDBNull = false
            Me.columnAcStockDepartmentDesc.MaxLength = 100
            Me.columnStockDepartmentFullDescription.Caption = "Stock Department Full Description"
            Me.columnAcStockBatchSellMethodPOSID.Caption = "Batch Sell Method POS ID"
            Me.columnAcStockBatchSellMethodPOSID.MaxLength = 20
            Me.columnEInvoiceIsNotApplicable.Caption = "Stock Is E-Invoice Not Applicable"
            Me.columnEInvoiceIsNotApplicable.MaxLength = 1
            Me.columnOpticalLensType.AllowDBNull = false
            Me.columnOpticalLensType.Caption = "Optical Lens Type"
            Me.columnOpticalLensType.MaxLength = 20
            Me.columnAcEInvoiceItemUnitTypeID.Caption = "Item Unit Type ID"
            Me.columnAcEInvoiceItemUnitTypeID.MaxLength = 20
            Me.columnAcEInvoiceItemUnitTypeDesc.Caption = "Item Unit Type Description"
            Me.columnAcEInvoiceItemUnitTypeDesc.MaxLength = 100
            Me.columnStockPrice1GrossProfitMarginPercent.Caption = "Stock Price 1Gross Profit Margin Percent"
            Me.columnStockPrice1GrossProfitMarginPercent.DefaultValue = CType(0,Decimal)
        End Sub
        
    End Class
    
End Class

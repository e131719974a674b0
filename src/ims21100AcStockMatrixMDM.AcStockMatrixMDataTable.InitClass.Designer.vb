Partial Public Class ims21100AcStockMatrixMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockMatrixMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockMatrixMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockMatrixMID = New Global.System.Data.DataColumn("AcStockMatrixMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixMID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            Me.columnAcStockMatrixFormatID = New Global.System.Data.DataColumn("AcStockMatrixFormatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixFormatID)
            Me.columnAcStockBrandID = New Global.System.Data.DataColumn("AcStockBrandID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandID)
            Me.columnAcStockGroupID = New Global.System.Data.DataColumn("AcStockGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupID)
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
            Me.columnAcStockUDGroup1ID = New Global.System.Data.DataColumn("AcStockUDGroup1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1ID)
            Me.columnAcStockUDGroup2ID = New Global.System.Data.DataColumn("AcStockUDGroup2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2ID)
            Me.columnAcStockUDGroup3ID = New Global.System.Data.DataColumn("AcStockUDGroup3ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3ID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnAcStockUOMIDBaseID = New Global.System.Data.DataColumn("AcStockUOMIDBaseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDBaseID)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnIsStockDescription1IncludeBrand = New Global.System.Data.DataColumn("IsStockDescription1IncludeBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeBrand)
            Me.columnIsStockDescription1IncludeGroup = New Global.System.Data.DataColumn("IsStockDescription1IncludeGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeGroup)
            Me.columnIsStockDescription1IncludeCategory = New Global.System.Data.DataColumn("IsStockDescription1IncludeCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeCategory)
            Me.columnIsStockDescription1IncludeColor = New Global.System.Data.DataColumn("IsStockDescription1IncludeColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeColor)
            Me.columnIsStockDescription1IncludeSize = New Global.System.Data.DataColumn("IsStockDescription1IncludeSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeSize)
            Me.columnIsStockDescription1IncludeUDGroup1 = New Global.System.Data.DataColumn("IsStockDescription1IncludeUDGroup1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeUDGroup1)
            Me.columnIsStockDescription1IncludeUDGroup2 = New Global.System.Data.DataColumn("IsStockDescription1IncludeUDGroup2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeUDGroup2)
            Me.columnIsStockDescription1IncludeUDGroup3 = New Global.System.Data.DataColumn("IsStockDescription1IncludeUDGroup3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeUDGroup3)
            Me.columnStockDescription2 = New Global.System.Data.DataColumn("StockDescription2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription2)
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
            Me.columnStockGovernmentTaxRate = New Global.System.Data.DataColumn("StockGovernmentTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockGovernmentTaxRate)
            Me.columnAcCostingMethodID = New Global.System.Data.DataColumn("AcCostingMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostingMethodID)
            Me.columnStockIsNotAllowDiscount = New Global.System.Data.DataColumn("StockIsNotAllowDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsNotAllowDiscount)
            Me.columnStockIsActive = New Global.System.Data.DataColumn("StockIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsActive)
            Me.columnStockIsOpenPrice = New Global.System.Data.DataColumn("StockIsOpenPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsOpenPrice)
            Me.columnStockIsWeightItem = New Global.System.Data.DataColumn("StockIsWeightItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsWeightItem)
            Me.columnStockIsAutoBOM = New Global.System.Data.DataColumn("StockIsAutoBOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsAutoBOM)
            Me.columnStockIsConsignIn = New Global.System.Data.DataColumn("StockIsConsignIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsConsignIn)
            Me.columnStockNotes = New Global.System.Data.DataColumn("StockNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockNotes)
            Me.columnStockISBN = New Global.System.Data.DataColumn("StockISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockISBN)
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
            Me.columnMatrixBrandStockID = New Global.System.Data.DataColumn("MatrixBrandStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixBrandStockID)
            Me.columnMatrixBrandBarcode = New Global.System.Data.DataColumn("MatrixBrandBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixBrandBarcode)
            Me.columnMatrixGroupStockID = New Global.System.Data.DataColumn("MatrixGroupStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixGroupStockID)
            Me.columnMatrixGroupBarcode = New Global.System.Data.DataColumn("MatrixGroupBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixGroupBarcode)
            Me.columnMatrixCategoryStockID = New Global.System.Data.DataColumn("MatrixCategoryStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixCategoryStockID)
            Me.columnMatrixCategoryBarcode = New Global.System.Data.DataColumn("MatrixCategoryBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixCategoryBarcode)
            Me.columnMatrixUDGroup1StockID = New Global.System.Data.DataColumn("MatrixUDGroup1StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixUDGroup1StockID)
            Me.columnMatrixUDGroup1Barcode = New Global.System.Data.DataColumn("MatrixUDGroup1Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixUDGroup1Barcode)
            Me.columnMatrixUDGroup2StockID = New Global.System.Data.DataColumn("MatrixUDGroup2StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixUDGroup2StockID)
            Me.columnMatrixUDGroup2Barcode = New Global.System.Data.DataColumn("MatrixUDGroup2Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixUDGroup2Barcode)
            Me.columnMatrixUDGroup3StockID = New Global.System.Data.DataColumn("MatrixUDGroup3StockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixUDGroup3StockID)
            Me.columnMatrixUDGroup3Barcode = New Global.System.Data.DataColumn("MatrixUDGroup3Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixUDGroup3Barcode)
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
            Me.columnAcStockUDGroup1Desc = New Global.System.Data.DataColumn("AcStockUDGroup1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1Desc)
            Me.columnAcStockUDGroup2Desc = New Global.System.Data.DataColumn("AcStockUDGroup2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2Desc)
            Me.columnAcStockUDGroup3Desc = New Global.System.Data.DataColumn("AcStockUDGroup3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3Desc)
            Me.columnAcCostingMethodDesc = New Global.System.Data.DataColumn("AcCostingMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostingMethodDesc)
            Me.columnStockPattern = New Global.System.Data.DataColumn("StockPattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPattern)
            Me.columnBarcodePattern = New Global.System.Data.DataColumn("BarcodePattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodePattern)
            Me.columnStockDescription1Pattern = New Global.System.Data.DataColumn("StockDescription1Pattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1Pattern)
            Me.columnAcStockMatrixFormatDesc = New Global.System.Data.DataColumn("AcStockMatrixFormatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixFormatDesc)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcTaxIDSupply = New Global.System.Data.DataColumn("AcTaxIDSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupply)
            Me.columnAcTaxIDPurchase = New Global.System.Data.DataColumn("AcTaxIDPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchase)
            Me.columnStockIsGSTInclusive = New Global.System.Data.DataColumn("StockIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsGSTInclusive)
            Me.columnIsEnableServiceCharge = New Global.System.Data.DataColumn("IsEnableServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableServiceCharge)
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
            Me.columnIsStockDescription1IncludeStockArticleNo = New Global.System.Data.DataColumn("IsStockDescription1IncludeStockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeStockArticleNo)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockMatrixM", New Global.System.Data.DataColumn() {Me.columnAcStockMatrixMID}, true))
            Me.columnAcStockMatrixMID.AllowDBNull = false
            Me.columnAcStockMatrixMID.Unique = true
            Me.columnAcStockMatrixMID.Caption = "Document Number"
            Me.columnAcStockMatrixMID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnStockArticleNo.AllowDBNull = false
            Me.columnStockArticleNo.Caption = "Article Number"
            Me.columnStockArticleNo.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Note"
            Me.columnAcStockMatrixFormatID.AllowDBNull = false
            Me.columnAcStockMatrixFormatID.Caption = "Matrix Format ID"
            Me.columnAcStockMatrixFormatID.MaxLength = 20
            Me.columnAcStockBrandID.AllowDBNull = false
            Me.columnAcStockBrandID.Caption = "Brand ID"
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockGroupID.AllowDBNull = false
            Me.columnAcStockGroupID.Caption = "Group ID"
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockCategoryID.AllowDBNull = false
            Me.columnAcStockCategoryID.Caption = "Category ID"
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.AllowDBNull = false
            Me.columnAcStockUDGroup1ID.Caption = "UD Group 1 ID"
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.AllowDBNull = false
            Me.columnAcStockUDGroup2ID.Caption = "UD Group 2 ID"
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.AllowDBNull = false
            Me.columnAcStockUDGroup3ID.Caption = "UD Group 3 ID"
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnAcStockUOMIDBaseID.AllowDBNull = false
            Me.columnAcStockUOMIDBaseID.Caption = "Base UOM ID"
            Me.columnAcStockUOMIDBaseID.MaxLength = 20
            Me.columnStockDescription1.AllowDBNull = false
            Me.columnStockDescription1.Caption = "Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnIsStockDescription1IncludeBrand.AllowDBNull = false
            Me.columnIsStockDescription1IncludeBrand.Caption = "Is Stock Description 1 Include Brand"
            Me.columnIsStockDescription1IncludeBrand.MaxLength = 1
            Me.columnIsStockDescription1IncludeGroup.AllowDBNull = false
            Me.columnIsStockDescription1IncludeGroup.Caption = "Is Stock Description 1 Include Group"
            Me.columnIsStockDescription1IncludeGroup.MaxLength = 1
            Me.columnIsStockDescription1IncludeCategory.AllowDBNull = false
            Me.columnIsStockDescription1IncludeCategory.Caption = "Is Stock Description 1 Include Category"
            Me.columnIsStockDescription1IncludeCategory.MaxLength = 1
            Me.columnIsStockDescription1IncludeColor.AllowDBNull = false
            Me.columnIsStockDescription1IncludeColor.Caption = "Is Stock Description 1 Include Color"
            Me.columnIsStockDescription1IncludeColor.MaxLength = 1
            Me.columnIsStockDescription1IncludeSize.AllowDBNull = false
            Me.columnIsStockDescription1IncludeSize.Caption = "Is Stock Description 1 Include Size"
            Me.columnIsStockDescription1IncludeSize.MaxLength = 1
            Me.columnIsStockDescription1IncludeUDGroup1.AllowDBNull = false
            Me.columnIsStockDescription1IncludeUDGroup1.Caption = "Is Stock Description 1 Include UDGroup 1"
            Me.columnIsStockDescription1IncludeUDGroup1.MaxLength = 1
            Me.columnIsStockDescription1IncludeUDGroup2.AllowDBNull = false
            Me.columnIsStockDescription1IncludeUDGroup2.Caption = "Is Stock Description 1 Include UDGroup 2"
            Me.columnIsStockDescription1IncludeUDGroup2.MaxLength = 1
            Me.columnIsStockDescription1IncludeUDGroup3.AllowDBNull = false
            Me.columnIsStockDescription1IncludeUDGroup3.Caption = "Is Stock Description 1 Include UDGroup 3"
            Me.columnIsStockDescription1IncludeUDGroup3.MaxLength = 1
            Me.columnStockDescription2.Caption = "Description 2"
            Me.columnStockDescription2.MaxLength = 100
            Me.columnStockUOMRate.AllowDBNull = false
            Me.columnStockUOMRate.Caption = "UOM Rate"
            Me.columnStockCost.AllowDBNull = false
            Me.columnStockCost.Caption = "Standard Cost"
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
            Me.columnStockGovernmentTaxRate.AllowDBNull = false
            Me.columnStockGovernmentTaxRate.Caption = "Government Tax Rate"
            Me.columnAcCostingMethodID.AllowDBNull = false
            Me.columnAcCostingMethodID.Caption = "Costing Method ID"
            Me.columnAcCostingMethodID.MaxLength = 20
            Me.columnStockIsNotAllowDiscount.AllowDBNull = false
            Me.columnStockIsNotAllowDiscount.Caption = "Is Not Allow Discount"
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
            Me.columnStockIsAutoBOM.AllowDBNull = false
            Me.columnStockIsAutoBOM.Caption = "Is Auto BOM"
            Me.columnStockIsAutoBOM.MaxLength = 1
            Me.columnStockIsConsignIn.AllowDBNull = false
            Me.columnStockIsConsignIn.Caption = "Is Consignment IN Stock"
            Me.columnStockIsConsignIn.MaxLength = 1
            Me.columnStockNotes.Caption = "Notes"
            Me.columnStockISBN.Caption = "ISBN"
            Me.columnStockISBN.MaxLength = 30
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
            Me.columnQuantityMinimumLevel.Caption = "Minumum Quantity"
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
            Me.columnMatrixBrandStockID.Caption = "Matrix Brand Stock ID"
            Me.columnMatrixBrandStockID.MaxLength = 10
            Me.columnMatrixBrandBarcode.Caption = "Matrix Brand Barcode"
            Me.columnMatrixBrandBarcode.MaxLength = 10
            Me.columnMatrixGroupStockID.Caption = "Matrix Group Stock ID"
            Me.columnMatrixGroupStockID.MaxLength = 10
            Me.columnMatrixGroupBarcode.Caption = "Matrix Group Barcode"
            Me.columnMatrixGroupBarcode.MaxLength = 10
            Me.columnMatrixCategoryStockID.Caption = "Matrix Category ID"
            Me.columnMatrixCategoryStockID.MaxLength = 10
            Me.columnMatrixCategoryBarcode.Caption = "Matrix Category Barcode"
            Me.columnMatrixCategoryBarcode.MaxLength = 10
            Me.columnMatrixUDGroup1StockID.Caption = "Matrix UD Group 1 Stock ID"
            Me.columnMatrixUDGroup1StockID.MaxLength = 10
            Me.columnMatrixUDGroup1Barcode.Caption = "Matrix UD Group 1 Barcode"
            Me.columnMatrixUDGroup1Barcode.MaxLength = 10
            Me.columnMatrixUDGroup2StockID.Caption = "Matrix UD Group 2 Stock ID"
            Me.columnMatrixUDGroup2StockID.MaxLength = 10
            Me.columnMatrixUDGroup2Barcode.Caption = "Matrix UD Group 2 Barcode"
            Me.columnMatrixUDGroup2Barcode.MaxLength = 10
            Me.columnMatrixUDGroup3StockID.Caption = "Matrix UD Group 3 Stock ID"
            Me.columnMatrixUDGroup3StockID.MaxLength = 10
            Me.columnMatrixUDGroup3Barcode.Caption = "Matrix UD Group 3 Barcode"
            Me.columnMatrixUDGroup3Barcode.MaxLength = 10
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcStockUOMDesc.AllowDBNull = false
            Me.columnAcStockUOMDesc.Caption = "UOM Description"
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockUOMDescBase.AllowDBNull = false
            Me.columnAcStockUOMDescBase.Caption = "Base UOM Description"
            Me.columnAcStockUOMDescBase.MaxLength = 100
            Me.columnAcStockBrandDesc.AllowDBNull = false
            Me.columnAcStockBrandDesc.Caption = "Brand Description"
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.AllowDBNull = false
            Me.columnAcStockCategoryDesc.Caption = "Category Description"
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.AllowDBNull = false
            Me.columnAcStockGroupDesc.Caption = "Group Description"
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.AllowDBNull = false
            Me.columnAcStockUDGroup1Desc.Caption = "UD Group 1 Description"
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.AllowDBNull = false
            Me.columnAcStockUDGroup2Desc.Caption = "UD Group 2 Description"
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.AllowDBNull = false
            Me.columnAcStockUDGroup3Desc.Caption = "UD Group 3 Description"
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnAcCostingMethodDesc.AllowDBNull = false
            Me.columnAcCostingMethodDesc.Caption = "Costing Method Description"
            Me.columnAcCostingMethodDesc.MaxLength = 100
            Me.columnStockPattern.AllowDBNull = false
            Me.columnStockPattern.Caption = "Stock Pattern"
            Me.columnStockPattern.MaxLength = 100
            Me.columnBarcodePattern.AllowDBNull = false
            Me.columnBarcodePattern.Caption = "Barcode Pattern"
            Me.columnBarcodePattern.MaxLength = 100
            Me.columnStockDescription1Pattern.AllowDBNull = false
            Me.columnStockDescription1Pattern.MaxLength = 100
            Me.columnAcStockMatrixFormatDesc.AllowDBNull = false
            Me.columnAcStockMatrixFormatDesc.Caption = "Matrix Format Description"
            Me.columnAcStockMatrixFormatDesc.MaxLength = 100
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcTaxIDSupply.AllowDBNull = false
            Me.columnAcTaxIDSupply.Caption = "Supply Tax Code"
            Me.columnAcTaxIDSupply.MaxLength = 20
            Me.columnAcTaxIDPurchase.AllowDBNull = false
            Me.columnAcTaxIDPurchase.Caption = "Purchase Tax Code"
            Me.columnAcTaxIDPurchase.MaxLength = 20
            Me.columnStockIsGSTInclusive.AllowDBNull = false
            Me.columnStockIsGSTInclusive.Caption = "Stock Is Inclusive Tax"
            Me.columnIsEnableServiceCharge.AllowDBNull = false
            Me.columnIsEnableServiceCharge.Caption = "Is Enable Service Charge"
            Me.columnAcTaxDescSupply.AllowDBNull = false
            Me.columnAcTaxDescSupply.Caption = "Supply Tax Description"
            Me.columnAcTaxDescSupply.MaxLength = 300
            Me.columnAcTaxDescPurchase.AllowDBNull = false
            Me.columnAcTaxDescPurchase.Caption = "Purchase Tax Description"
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
            Me.columnAccountDescSales.ReadOnly = true
            Me.columnAccountDescSales.Caption = "Sales Account Description"
            Me.columnAccountDescSales.MaxLength = 100
            Me.columnAccountDescSalesReturn.ReadOnly = true
            Me.columnAccountDescSalesReturn.Caption = "Sales Return Account Description"
            Me.columnAccountDescSalesReturn.MaxLength = 100
            Me.columnAccountDescPurchase.ReadOnly = true
            Me.columnAccountDescPurchase.Caption = "Purchase Account Description"
            Me.columnAccountDescPurchase.MaxLength = 100
            Me.columnAccountDescPurchaseReturn.ReadOnly = true
            Me.columnAccountDescPurchaseReturn.Caption = "Purchase Return Account Description"
            Me.columnAccountDescPurchaseReturn.MaxLength = 100
            Me.columnStockReferenceCost.AllowDBNull = false
            Me.columnStockReferenceCost.Caption = "Reference Cost"
            Me.columnStockReferenceCost.DefaultValue = CType(0,Decimal)
            Me.columnAcStockTypeID.AllowDBNull = false
            Me.columnAcStockTypeID.Caption = "Stock Type"
            Me.columnAcStockTypeID.DefaultValue = "STOCK"
            Me.columnAcStockTypeID.MaxLength = 20
            Me.columnStockPrice2IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice2IsGSTInclusive.Caption = "Tax Inclusive - Price 2"
            Me.columnStockPrice2IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice3IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice3IsGSTInclusive.Caption = "Tax Inclusive - Price 3"
            Me.columnStockPrice3IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice4IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice4IsGSTInclusive.Caption = "Tax Inclusive - Price 4"
            Me.columnStockPrice4IsGSTInclusive.MaxLength = 1
            Me.columnStockPrice5IsGSTInclusive.AllowDBNull = false
            Me.columnStockPrice5IsGSTInclusive.Caption = "Tax Inclusive - Price 5"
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
            Me.columnIsStockDescription1IncludeStockArticleNo.Caption = "Is Stock Description 1 Include Stock Article No"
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
        End Sub
        
    End Class
    
End Class

Partial Public Class ims25280AcSupRefundNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupRefundNoteDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupRefundNoteDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupRefundNoteDID = New Global.System.Data.DataColumn("AcSupRefundNoteDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupRefundNoteDID)
            Me.columnAcSupRefundNoteMID = New Global.System.Data.DataColumn("AcSupRefundNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupRefundNoteMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnItemUnitPrice = New Global.System.Data.DataColumn("ItemUnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPrice)
            Me.columnItemQuantity = New Global.System.Data.DataColumn("ItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemGrossTotal = New Global.System.Data.DataColumn("ItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotal)
            Me.columnItemDiscountType = New Global.System.Data.DataColumn("ItemDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountType)
            Me.columnItemDiscountAmount = New Global.System.Data.DataColumn("ItemDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmount)
            Me.columnItemTaxInput = New Global.System.Data.DataColumn("ItemTaxInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTaxInput)
            Me.columnItemTaxAmount = New Global.System.Data.DataColumn("ItemTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTaxAmount)
            Me.columnItemTotalPrice = New Global.System.Data.DataColumn("ItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPrice)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnItemLocalGrossTotal = New Global.System.Data.DataColumn("ItemLocalGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGrossTotal)
            Me.columnItemLocalDiscountAmount = New Global.System.Data.DataColumn("ItemLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalDiscountAmount)
            Me.columnItemLocalTaxAmount = New Global.System.Data.DataColumn("ItemLocalTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTaxAmount)
            Me.columnItemLocalTotalPrice = New Global.System.Data.DataColumn("ItemLocalTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPrice)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.columnSupplierSKU = New Global.System.Data.DataColumn("SupplierSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierSKU)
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
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnItemIsGSTInclusive = New Global.System.Data.DataColumn("ItemIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsGSTInclusive)
            Me.columnItemIsCapitalGoods = New Global.System.Data.DataColumn("ItemIsCapitalGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsCapitalGoods)
            Me.columnItemGSTPercent = New Global.System.Data.DataColumn("ItemGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTPercent)
            Me.columnItemUnitPriceInput = New Global.System.Data.DataColumn("ItemUnitPriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPriceInput)
            Me.columnItemUnitPriceWithGST = New Global.System.Data.DataColumn("ItemUnitPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPriceWithGST)
            Me.columnItemUnitPriceWithoutGST = New Global.System.Data.DataColumn("ItemUnitPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPriceWithoutGST)
            Me.columnItemGrossTotalWithGST = New Global.System.Data.DataColumn("ItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotalWithGST)
            Me.columnItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("ItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotalWithoutGST)
            Me.columnItemDiscountAmountWithGST = New Global.System.Data.DataColumn("ItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmountWithGST)
            Me.columnItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("ItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmountWithoutGST)
            Me.columnItemTotalPriceWithGST = New Global.System.Data.DataColumn("ItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithGST)
            Me.columnItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("ItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithoutGST)
            Me.columnItemGSTAmount = New Global.System.Data.DataColumn("ItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTAmount)
            Me.columnItemLocalGSTAmount = New Global.System.Data.DataColumn("ItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTAmount)
            Me.columnItemLocalGrossTotalWithGST = New Global.System.Data.DataColumn("ItemLocalGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGrossTotalWithGST)
            Me.columnItemLocalGrossTotalWithoutGST = New Global.System.Data.DataColumn("ItemLocalGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGrossTotalWithoutGST)
            Me.columnItemLocalDiscountAmountWithGST = New Global.System.Data.DataColumn("ItemLocalDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalDiscountAmountWithGST)
            Me.columnItemLocalDiscountAmountWithoutGST = New Global.System.Data.DataColumn("ItemLocalDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalDiscountAmountWithoutGST)
            Me.columnItemLocalTotalPriceWithGST = New Global.System.Data.DataColumn("ItemLocalTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPriceWithGST)
            Me.columnItemLocalTotalPriceWithoutGST = New Global.System.Data.DataColumn("ItemLocalTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPriceWithoutGST)
            Me.columnAccountNoItem = New Global.System.Data.DataColumn("AccountNoItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoItem)
            Me.columnAccountNoGST = New Global.System.Data.DataColumn("AccountNoGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGST)
            Me.columnAccountDescItem = New Global.System.Data.DataColumn("AccountDescItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescItem)
            Me.columnAccountDescGST = New Global.System.Data.DataColumn("AccountDescGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGST)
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
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAccountNoDeferredGST = New Global.System.Data.DataColumn("AccountNoDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDeferredGST)
            Me.columnAccountDescDeferredGST = New Global.System.Data.DataColumn("AccountDescDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDeferredGST)
            Me.columnItemGSTAdjustmentAmount = New Global.System.Data.DataColumn("ItemGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTAdjustmentAmount)
            Me.columnItemGSTSystemAmount = New Global.System.Data.DataColumn("ItemGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTSystemAmount)
            Me.columnItemLocalGSTAdjustmentAmount = New Global.System.Data.DataColumn("ItemLocalGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTAdjustmentAmount)
            Me.columnItemLocalGSTSystemAmount = New Global.System.Data.DataColumn("ItemLocalGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTSystemAmount)
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnStockDimensionHeight = New Global.System.Data.DataColumn("StockDimensionHeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDimensionHeight)
            Me.columnStockDimensionWidth = New Global.System.Data.DataColumn("StockDimensionWidth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDimensionWidth)
            Me.columnStockDimensionLength = New Global.System.Data.DataColumn("StockDimensionLength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDimensionLength)
            Me.columnStockWeight = New Global.System.Data.DataColumn("StockWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockWeight)
            Me.columnAcStockUOMIDDimension = New Global.System.Data.DataColumn("AcStockUOMIDDimension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDDimension)
            Me.columnAcStockUOMIDWeight = New Global.System.Data.DataColumn("AcStockUOMIDWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeight)
            Me.columnStockExtraRemark1 = New Global.System.Data.DataColumn("StockExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark1)
            Me.columnStockExtraRemark2 = New Global.System.Data.DataColumn("StockExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark2)
            Me.columnStockExtraRemark3 = New Global.System.Data.DataColumn("StockExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark3)
            Me.columnStockExtraRemark4 = New Global.System.Data.DataColumn("StockExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockExtraRemark4)
            Me.columnAcEInvoiceItemClassificationID = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationID)
            Me.columnEInvoiceItemDescription = New Global.System.Data.DataColumn("EInvoiceItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemDescription)
            Me.columnEInvoiceItemUnitPrice = New Global.System.Data.DataColumn("EInvoiceItemUnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemUnitPrice)
            Me.columnAcEInvoiceItemTaxTypeID = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID)
            Me.columnEInvoiceItemTaxRate = New Global.System.Data.DataColumn("EInvoiceItemTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTaxRate)
            Me.columnEInvoiceItemTaxAmount = New Global.System.Data.DataColumn("EInvoiceItemTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTaxAmount)
            Me.columnEInvoiceItemTaxExemptionDetails = New Global.System.Data.DataColumn("EInvoiceItemTaxExemptionDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTaxExemptionDetails)
            Me.columnEInvoiceItemAmountExemptedFromTax = New Global.System.Data.DataColumn("EInvoiceItemAmountExemptedFromTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemAmountExemptedFromTax)
            Me.columnEInvoiceItemSubTotal = New Global.System.Data.DataColumn("EInvoiceItemSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemSubTotal)
            Me.columnEInvoiceItemTotalExcludingTax = New Global.System.Data.DataColumn("EInvoiceItemTotalExcludingTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTotalExcludingTax)
            Me.columnEInvoiceItemQuantity = New Global.System.Data.DataColumn("EInvoiceItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemQuantity)
            Me.columnEInvoiceItemMeasurement = New Global.System.Data.DataColumn("EInvoiceItemMeasurement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemMeasurement)
            Me.columnEInvoiceItemDiscountRate = New Global.System.Data.DataColumn("EInvoiceItemDiscountRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemDiscountRate)
            Me.columnEInvoiceItemDiscountAmount = New Global.System.Data.DataColumn("EInvoiceItemDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemDiscountAmount)
            Me.columnEInvoiceItemFeeChargeRate = New Global.System.Data.DataColumn("EInvoiceItemFeeChargeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemFeeChargeRate)
            Me.columnEInvoiceItemFeeChargeAmount = New Global.System.Data.DataColumn("EInvoiceItemFeeChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemFeeChargeAmount)
            Me.columnEInvoiceItemProductTariffCode = New Global.System.Data.DataColumn("EInvoiceItemProductTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemProductTariffCode)
            Me.columnAcEInvoiceItemOriginCountryID = New Global.System.Data.DataColumn("AcEInvoiceItemOriginCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemOriginCountryID)
            Me.columnAcEInvoiceItemClassificationDesc = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationDesc)
            Me.columnAcEInvoiceItemTaxTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc)
            Me.columnStockIsBatchControl = New Global.System.Data.DataColumn("StockIsBatchControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsBatchControl)
            Me.columnAcEInvoiceItemUnitTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemUnitTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemUnitTypeDesc)
            Me.columnAcPeppolTransactionDID = New Global.System.Data.DataColumn("AcPeppolTransactionDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolTransactionDID)
            Me.columnAcPeppolTransactionMID = New Global.System.Data.DataColumn("AcPeppolTransactionMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolTransactionMID)
            Me.columnPeppolOriginalInvoiceNo = New Global.System.Data.DataColumn("PeppolOriginalInvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolOriginalInvoiceNo)
            Me.columnPeppolSellerItemName = New Global.System.Data.DataColumn("PeppolSellerItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSellerItemName)
            Me.columnPeppolSellerItemID = New Global.System.Data.DataColumn("PeppolSellerItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSellerItemID)
            Me.columnPeppolPurchaseOrderLineReference = New Global.System.Data.DataColumn("PeppolPurchaseOrderLineReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPurchaseOrderLineReference)
            Me.columnEInvoiceItemTotalIncludingTax = New Global.System.Data.DataColumn("EInvoiceItemTotalIncludingTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTotalIncludingTax)
            Me.columnPeppolInvoiceID = New Global.System.Data.DataColumn("PeppolInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoiceID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupRefundNoteD", New Global.System.Data.DataColumn() {Me.columnAcSupRefundNoteDID}, true))
            Me.columnAcSupRefundNoteDID.AllowDBNull = false
            Me.columnAcSupRefundNoteDID.Unique = true
            Me.columnAcSupRefundNoteDID.Caption = "Record ID"
            Me.columnAcSupRefundNoteDID.MaxLength = 40
            Me.columnAcSupRefundNoteMID.AllowDBNull = false
            Me.columnAcSupRefundNoteMID.Caption = "Document No"
            Me.columnAcSupRefundNoteMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnItemUnitPrice.AllowDBNull = false
            Me.columnItemUnitPrice.Caption = "Unit Price*"
            Me.columnItemQuantity.AllowDBNull = false
            Me.columnItemQuantity.Caption = "Quantity"
            Me.columnItemGrossTotal.AllowDBNull = false
            Me.columnItemGrossTotal.Caption = "Gross Total"
            Me.columnItemDiscountType.Caption = "Discount"
            Me.columnItemDiscountType.MaxLength = 50
            Me.columnItemDiscountAmount.AllowDBNull = false
            Me.columnItemDiscountAmount.Caption = "Discount Amount"
            Me.columnItemTaxInput.Caption = "Tax Input"
            Me.columnItemTaxInput.MaxLength = 20
            Me.columnItemTaxAmount.AllowDBNull = false
            Me.columnItemTaxAmount.Caption = "Tax Input Amount"
            Me.columnItemTotalPrice.AllowDBNull = false
            Me.columnItemTotalPrice.Caption = "Total Price"
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemLocalGrossTotal.AllowDBNull = false
            Me.columnItemLocalGrossTotal.Caption = "Local Gross Total"
            Me.columnItemLocalDiscountAmount.AllowDBNull = false
            Me.columnItemLocalDiscountAmount.Caption = "Local Discount Amount"
            Me.columnItemLocalTaxAmount.AllowDBNull = false
            Me.columnItemLocalTaxAmount.Caption = "Local Tax Input Amount"
            Me.columnItemLocalTotalPrice.AllowDBNull = false
            Me.columnItemLocalTotalPrice.Caption = "Local Total Price"
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnItemRemark3.Caption = "Remark 3"
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.Caption = "Match Is Active"
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.Caption = "Match Document Number"
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchItemNo.AllowDBNull = false
            Me.columnMatchItemNo.Caption = "Match Item No"
            Me.columnSupplierSKU.Caption = "Supplier SKU"
            Me.columnSupplierSKU.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcTaxID.Caption = "Tax Code"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnItemIsGSTInclusive.AllowDBNull = false
            Me.columnItemIsGSTInclusive.Caption = "Price Inclusive Tax"
            Me.columnItemIsGSTInclusive.MaxLength = 1
            Me.columnItemIsCapitalGoods.AllowDBNull = false
            Me.columnItemIsCapitalGoods.Caption = "Is Capital Goods"
            Me.columnItemIsCapitalGoods.MaxLength = 1
            Me.columnItemGSTPercent.AllowDBNull = false
            Me.columnItemGSTPercent.Caption = "Tax Percent"
            Me.columnItemUnitPriceInput.AllowDBNull = false
            Me.columnItemUnitPriceInput.Caption = "Unit Price"
            Me.columnItemUnitPriceWithGST.AllowDBNull = false
            Me.columnItemUnitPriceWithGST.Caption = "Unit Price (With Tax)"
            Me.columnItemUnitPriceWithoutGST.AllowDBNull = false
            Me.columnItemUnitPriceWithoutGST.Caption = "Unit Price (Without Tax)"
            Me.columnItemGrossTotalWithGST.AllowDBNull = false
            Me.columnItemGrossTotalWithGST.Caption = "Gross Total (With Tax)"
            Me.columnItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnItemGrossTotalWithoutGST.Caption = "Gross Total (Without Tax)"
            Me.columnItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithGST.Caption = "Discount Amount (With Tax)"
            Me.columnItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithoutGST.Caption = "Discount Amount (Without Tax)"
            Me.columnItemTotalPriceWithGST.AllowDBNull = false
            Me.columnItemTotalPriceWithGST.Caption = "Total Price (With Tax)"
            Me.columnItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemTotalPriceWithoutGST.Caption = "Total Price (Without Tax)"
            Me.columnItemGSTAmount.AllowDBNull = false
            Me.columnItemGSTAmount.Caption = "Tax Amount"
            Me.columnItemLocalGSTAmount.AllowDBNull = false
            Me.columnItemLocalGSTAmount.Caption = "Local Tax Amount"
            Me.columnItemLocalGrossTotalWithGST.AllowDBNull = false
            Me.columnItemLocalGrossTotalWithGST.Caption = "Local Gross Total (With Tax)"
            Me.columnItemLocalGrossTotalWithoutGST.AllowDBNull = false
            Me.columnItemLocalGrossTotalWithoutGST.Caption = "Local Gross Total (Without Tax)"
            Me.columnItemLocalDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemLocalDiscountAmountWithGST.Caption = "Local Discount Amount (With Tax)"
            Me.columnItemLocalDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemLocalDiscountAmountWithoutGST.Caption = "Local Discount Amount (Without Tax)"
            Me.columnItemLocalTotalPriceWithGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithGST.Caption = "Local Total Price (With Tax)"
            Me.columnItemLocalTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithoutGST.Caption = "Local Total Price (Without Tax)"
            Me.columnAccountNoItem.AllowDBNull = false
            Me.columnAccountNoItem.Caption = "Account Number (Item)"
            Me.columnAccountNoItem.MaxLength = 20
            Me.columnAccountNoGST.AllowDBNull = false
            Me.columnAccountNoGST.Caption = "Account Number (Tax)"
            Me.columnAccountNoGST.MaxLength = 20
            Me.columnAccountDescItem.AllowDBNull = false
            Me.columnAccountDescItem.Caption = "Account Description (Item)"
            Me.columnAccountDescItem.MaxLength = 100
            Me.columnAccountDescGST.Caption = "Account Description (Tax)"
            Me.columnAccountDescGST.MaxLength = 100
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockDescription2.Caption = "Stock Description 2"
            Me.columnStockDescription2.MaxLength = 100
            Me.columnStockUOMRate.Caption = "Stock UOM Rate"
            Me.columnStockBarcode.Caption = "Stock Barcode"
            Me.columnStockBarcode.MaxLength = 40
            Me.columnAcStockBrandID.Caption = "Stock Brand ID"
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockCategoryID.Caption = "Stock Category ID"
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockGroupID.Caption = "Stock Group ID"
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockColorID.Caption = "Stock Color ID"
            Me.columnAcStockColorID.MaxLength = 20
            Me.columnAcStockSizeID.Caption = "Stock Size ID"
            Me.columnAcStockSizeID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.Caption = "Stock UD Group 1 ID"
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.Caption = "Stock UD Group 2 ID"
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.Caption = "Stock UD Group 3 ID"
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnStockArticleNo.Caption = "Stock Article Number"
            Me.columnStockArticleNo.MaxLength = 40
            Me.columnStockISBN.Caption = "Stock ISBN"
            Me.columnStockISBN.MaxLength = 30
            Me.columnAcStockUOMIDBaseID.Caption = "Based UOM ID"
            Me.columnAcStockUOMIDBaseID.MaxLength = 20
            Me.columnAcStockUOMDesc.Caption = "UOM Description"
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockUOMDescBase.Caption = "Based UOM Description"
            Me.columnAcStockUOMDescBase.MaxLength = 100
            Me.columnAcStockBrandDesc.Caption = "Stock Brand Description"
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.Caption = "Stock Category Description"
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.Caption = "Stock Group Description"
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockColorDesc.Caption = "Stock Color Description"
            Me.columnAcStockColorDesc.MaxLength = 100
            Me.columnAcStockSizeDesc.Caption = "Stock Size Description"
            Me.columnAcStockSizeDesc.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.Caption = "Stock UD Group 1 Description"
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.Caption = "Stock UD Group 2 Description"
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.Caption = "Stock UD Group 3 Description"
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAccountNoDeferredGST.Caption = "Account Number (Deferred GST)"
            Me.columnAccountNoDeferredGST.MaxLength = 20
            Me.columnAccountDescDeferredGST.Caption = "Account Description (Deferred GST)"
            Me.columnAccountDescDeferredGST.MaxLength = 100
            Me.columnItemGSTAdjustmentAmount.AllowDBNull = false
            Me.columnItemGSTAdjustmentAmount.Caption = "Tax Adjustment Amount"
            Me.columnItemGSTSystemAmount.AllowDBNull = false
            Me.columnItemGSTSystemAmount.Caption = "Tax Amount (System)"
            Me.columnItemLocalGSTAdjustmentAmount.AllowDBNull = false
            Me.columnItemLocalGSTAdjustmentAmount.Caption = "Tax Adjustment Amount (Local)"
            Me.columnItemLocalGSTSystemAmount.AllowDBNull = false
            Me.columnItemLocalGSTSystemAmount.Caption = "Local Tax Amount (System)"
            Me.columnStockIsSerialNumber.Caption = "Serial Number Stock"
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnTaxType.Caption = "Tax Type"
            Me.columnTaxType.MaxLength = 20
            Me.columnStockDimensionHeight.Caption = "Stock Height"
            Me.columnStockDimensionWidth.Caption = "Stock Width"
            Me.columnStockDimensionLength.Caption = "Stock Length"
            Me.columnStockWeight.Caption = "Stock Weigth"
            Me.columnAcStockUOMIDDimension.Caption = "Stock Dimension (UOM)"
            Me.columnAcStockUOMIDWeight.Caption = "Stock Weight (UOM)"
            Me.columnStockExtraRemark1.Caption = "Stock Extra Remark 1"
            Me.columnStockExtraRemark1.MaxLength = 100
            Me.columnStockExtraRemark2.Caption = "Stock Extra Remark 2"
            Me.columnStockExtraRemark2.MaxLength = 100
            Me.columnStockExtraRemark3.Caption = "Stock Extra Remark 3"
            Me.columnStockExtraRemark3.MaxLength = 100
            Me.columnStockExtraRemark4.Caption = "Stock Extra Remark 4"
            Me.columnStockExtraRemark4.MaxLength = 100
            Me.columnAcEInvoiceItemClassificationID.Caption = "Item Classification ID (F28) (E-Invoice)"
            Me.columnAcEInvoiceItemClassificationID.MaxLength = 20
            Me.columnEInvoiceItemDescription.AllowDBNull = false
            Me.columnEInvoiceItemDescription.Caption = "Item Description (F29) (E-Invoice)"
            Me.columnEInvoiceItemDescription.DefaultValue = CType("", String)
            Me.columnEInvoiceItemDescription.MaxLength = 300
            Me.columnEInvoiceItemUnitPrice.AllowDBNull = false
            Me.columnEInvoiceItemUnitPrice.Caption = "Item Unit Price (F30) (E-Invoice)"
            Me.columnEInvoiceItemUnitPrice.DefaultValue = CType(0D,Decimal)
            Me.columnAcEInvoiceItemTaxTypeID.Caption = "Item Tax Type ID (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeID.MaxLength = 20
            Me.columnEInvoiceItemTaxRate.AllowDBNull = false
            Me.columnEInvoiceItemTaxRate.Caption = "Item Tax Rate (F32) (E-Invoice)"
            Me.columnEInvoiceItemTaxRate.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemTaxAmount.AllowDBNull = false
            Me.columnEInvoiceItemTaxAmount.Caption = "Item Tax Amount (F33) (E-Invoice)"
            Me.columnEInvoiceItemTaxAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemTaxExemptionDetails.Caption = "Item Tax Exemption Details (F34) (E-Invoice)"
            Me.columnEInvoiceItemTaxExemptionDetails.MaxLength = 300
            Me.columnEInvoiceItemAmountExemptedFromTax.AllowDBNull = false
            Me.columnEInvoiceItemAmountExemptedFromTax.Caption = "Item Amount Exempted From Tax (F35) (E-Invoice)"
            Me.columnEInvoiceItemAmountExemptedFromTax.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemSubTotal.AllowDBNull = false
            Me.columnEInvoiceItemSubTotal.Caption = "Item Sub Total (F36) (E-Invoice)"
            Me.columnEInvoiceItemSubTotal.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemTotalExcludingTax.AllowDBNull = false
            Me.columnEInvoiceItemTotalExcludingTax.Caption = "Item Total Excluding Tax (F37) (E-Invoice)"
            Me.columnEInvoiceItemTotalExcludingTax.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemQuantity.AllowDBNull = false
            Me.columnEInvoiceItemQuantity.Caption = "Item Quantity (F43) (E-Invoice)"
            Me.columnEInvoiceItemQuantity.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemMeasurement.Caption = "Item Measurement (F44) (E-Invoice)"
            Me.columnEInvoiceItemMeasurement.MaxLength = 5
            Me.columnEInvoiceItemDiscountRate.AllowDBNull = false
            Me.columnEInvoiceItemDiscountRate.Caption = "Item Discount Rate (F45) (E-Invoice)"
            Me.columnEInvoiceItemDiscountRate.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemDiscountAmount.AllowDBNull = false
            Me.columnEInvoiceItemDiscountAmount.Caption = "Item Discount Amount (F46) (E-Invoice)"
            Me.columnEInvoiceItemDiscountAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemFeeChargeRate.AllowDBNull = false
            Me.columnEInvoiceItemFeeChargeRate.Caption = "Item Fee/Charge Rate (F47) (E-Invoice)"
            Me.columnEInvoiceItemFeeChargeRate.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemFeeChargeAmount.AllowDBNull = false
            Me.columnEInvoiceItemFeeChargeAmount.Caption = "Item Fee/Charge Amount (F48) (E-Invoice)"
            Me.columnEInvoiceItemFeeChargeAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceItemProductTariffCode.Caption = "Item Product Tariff Code (Appx 2-C F1) (E-Invoice)"
            Me.columnEInvoiceItemProductTariffCode.MaxLength = 20
            Me.columnAcEInvoiceItemOriginCountryID.Caption = "Item Origin Country ID (Appx 2-C F5: Origin Country ID)"
            Me.columnAcEInvoiceItemOriginCountryID.MaxLength = 20
            Me.columnAcEInvoiceItemClassificationDesc.Caption = "Item Classification Description (F28) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc.Caption = "Item Tax Type Description (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc.MaxLength = 100
            Me.columnStockIsBatchControl.Caption = "Batch Number Stock"
            Me.columnAcEInvoiceItemUnitTypeDesc.Caption = "Item Measurement Description (F44) (E-Invoice)"
            Me.columnAcEInvoiceItemUnitTypeDesc.MaxLength = 100
            Me.columnAcPeppolTransactionDID.MaxLength = 40
            Me.columnAcPeppolTransactionMID.MaxLength = 20
            Me.columnPeppolOriginalInvoiceNo.MaxLength = 20
            Me.columnPeppolSellerItemName.MaxLength = 50
            Me.columnPeppolSellerItemID.MaxLength = 20
            Me.columnPeppolPurchaseOrderLineReference.MaxLength = 50
            Me.columnPeppolInvoiceID.MaxLength = 50
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusInvoiceDRow)
        
        Private columnAcCusInvoiceDID As Global.System.Data.DataColumn
        
        Private columnAcCusInvoiceMID As Global.System.Data.DataColumn
        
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
        
        Private columnAcDocumentMarketplaceChannelName As Global.System.Data.DataColumn
        
        Private columnAcDocumentMarketPlaceOrderID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelStoreID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelOrderID As Global.System.Data.DataColumn
        
        Private columnAcDocumentChannelOrderItemID As Global.System.Data.DataColumn
        
        Private columnAcSalesmanID As Global.System.Data.DataColumn
        
        Private columnAcSalesmanID02 As Global.System.Data.DataColumn
        
        Private columnSalesmanCommissionAmount As Global.System.Data.DataColumn
        
        Private columnSalesmanCommissionAmount02 As Global.System.Data.DataColumn
        
        Private columnAcSalesmanName As Global.System.Data.DataColumn
        
        Private columnAcSalesmanName02 As Global.System.Data.DataColumn
        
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
        
        Private columnAcEInvoiceItemClassificationID As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemDescription As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemUnitPrice As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTaxRate As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTaxAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTaxExemptionDetails As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemAmountExemptedFromTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemSubTotal As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTotalExcludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemQuantity As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemMeasurement As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemDiscountRate As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemDiscountAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemFeeChargeRate As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemFeeChargeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemProductTariffCode As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemOriginCountryID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcINCardPointExemptID As Global.System.Data.DataColumn
        
        Private columnAcMRMeterTypeID As Global.System.Data.DataColumn
        
        Private columnMRBillDateFrom As Global.System.Data.DataColumn
        
        Private columnMRBillDateTo As Global.System.Data.DataColumn
        
        Private columnMRLastMeter As Global.System.Data.DataColumn
        
        Private columnMRNewMeter As Global.System.Data.DataColumn
        
        Private columnStockIsMeterReading As Global.System.Data.DataColumn
        
        Private columnStockVolume As Global.System.Data.DataColumn
        
        Private columnAcStockTypeID As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicID As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicName1 As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicID2 As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicName2 As Global.System.Data.DataColumn
        
        Private columnPackageID As Global.System.Data.DataColumn
        
        Private columnPackageSeq As Global.System.Data.DataColumn
        
        Private columnMechanicCommissionAmount As Global.System.Data.DataColumn
        
        Private columnMechanicCommissionAmount2 As Global.System.Data.DataColumn
        
        Private columnStockIsBatchControl As Global.System.Data.DataColumn
        
        Private columnStockIsAutoBOM As Global.System.Data.DataColumn
        
        Private columnOpticalLensType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusInvoiceDID = MyBase.Columns("AcCusInvoiceDID")
            Me.columnAcCusInvoiceMID = MyBase.Columns("AcCusInvoiceMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnItemUnitPrice = MyBase.Columns("ItemUnitPrice")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnItemGrossTotal = MyBase.Columns("ItemGrossTotal")
            Me.columnItemDiscountType = MyBase.Columns("ItemDiscountType")
            Me.columnItemDiscountAmount = MyBase.Columns("ItemDiscountAmount")
            Me.columnItemTotalPrice = MyBase.Columns("ItemTotalPrice")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemLocalGrossTotal = MyBase.Columns("ItemLocalGrossTotal")
            Me.columnItemLocalDiscountAmount = MyBase.Columns("ItemLocalDiscountAmount")
            Me.columnItemLocalTotalPrice = MyBase.Columns("ItemLocalTotalPrice")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnItemIsGSTInclusive = MyBase.Columns("ItemIsGSTInclusive")
            Me.columnItemIsCapitalGoods = MyBase.Columns("ItemIsCapitalGoods")
            Me.columnItemGSTPercent = MyBase.Columns("ItemGSTPercent")
            Me.columnItemUnitPriceInput = MyBase.Columns("ItemUnitPriceInput")
            Me.columnItemUnitPriceWithGST = MyBase.Columns("ItemUnitPriceWithGST")
            Me.columnItemUnitPriceWithoutGST = MyBase.Columns("ItemUnitPriceWithoutGST")
            Me.columnItemGrossTotalWithGST = MyBase.Columns("ItemGrossTotalWithGST")
            Me.columnItemGrossTotalWithoutGST = MyBase.Columns("ItemGrossTotalWithoutGST")
            Me.columnItemDiscountAmountWithGST = MyBase.Columns("ItemDiscountAmountWithGST")
            Me.columnItemDiscountAmountWithoutGST = MyBase.Columns("ItemDiscountAmountWithoutGST")
            Me.columnItemTotalPriceWithGST = MyBase.Columns("ItemTotalPriceWithGST")
            Me.columnItemTotalPriceWithoutGST = MyBase.Columns("ItemTotalPriceWithoutGST")
            Me.columnItemGSTAmount = MyBase.Columns("ItemGSTAmount")
            Me.columnItemLocalGSTAmount = MyBase.Columns("ItemLocalGSTAmount")
            Me.columnItemLocalGrossTotalWithGST = MyBase.Columns("ItemLocalGrossTotalWithGST")
            Me.columnItemLocalGrossTotalWithoutGST = MyBase.Columns("ItemLocalGrossTotalWithoutGST")
            Me.columnItemLocalDiscountAmountWithGST = MyBase.Columns("ItemLocalDiscountAmountWithGST")
            Me.columnItemLocalDiscountAmountWithoutGST = MyBase.Columns("ItemLocalDiscountAmountWithoutGST")
            Me.columnItemLocalTotalPriceWithGST = MyBase.Columns("ItemLocalTotalPriceWithGST")
            Me.columnItemLocalTotalPriceWithoutGST = MyBase.Columns("ItemLocalTotalPriceWithoutGST")
            Me.columnAccountNoItem = MyBase.Columns("AccountNoItem")
            Me.columnAccountNoGST = MyBase.Columns("AccountNoGST")
            Me.columnAccountDescItem = MyBase.Columns("AccountDescItem")
            Me.columnAccountDescGST = MyBase.Columns("AccountDescGST")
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
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnAcDocumentChannelID = MyBase.Columns("AcDocumentChannelID")
            Me.columnAcDocumentMarketplaceChannelName = MyBase.Columns("AcDocumentMarketplaceChannelName")
            Me.columnAcDocumentMarketPlaceOrderID = MyBase.Columns("AcDocumentMarketplaceOrderID")
            Me.columnAcDocumentChannelStoreID = MyBase.Columns("AcDocumentChannelStoreID")
            Me.columnAcDocumentChannelOrderID = MyBase.Columns("AcDocumentChannelOrderID")
            Me.columnAcDocumentChannelOrderItemID = MyBase.Columns("AcDocumentChannelOrderItemID")
            Me.columnAcSalesmanID = MyBase.Columns("AcSalesmanID")
            Me.columnAcSalesmanID02 = MyBase.Columns("AcSalesmanID02")
            Me.columnSalesmanCommissionAmount = MyBase.Columns("SalesmanCommissionAmount")
            Me.columnSalesmanCommissionAmount02 = MyBase.Columns("SalesmanCommissionAmount02")
            Me.columnAcSalesmanName = MyBase.Columns("AcSalesmanName")
            Me.columnAcSalesmanName02 = MyBase.Columns("AcSalesmanName02")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
            Me.columnStockDimensionHeight = MyBase.Columns("StockDimensionHeight")
            Me.columnStockDimensionWidth = MyBase.Columns("StockDimensionWidth")
            Me.columnStockDimensionLength = MyBase.Columns("StockDimensionLength")
            Me.columnStockWeight = MyBase.Columns("StockWeight")
            Me.columnAcStockUOMIDDimension = MyBase.Columns("AcStockUOMIDDimension")
            Me.columnAcStockUOMIDWeight = MyBase.Columns("AcStockUOMIDWeight")
            Me.columnStockExtraRemark1 = MyBase.Columns("StockExtraRemark1")
            Me.columnStockExtraRemark2 = MyBase.Columns("StockExtraRemark2")
            Me.columnStockExtraRemark3 = MyBase.Columns("StockExtraRemark3")
            Me.columnStockExtraRemark4 = MyBase.Columns("StockExtraRemark4")
            Me.columnAcEInvoiceItemClassificationID = MyBase.Columns("AcEInvoiceItemClassificationID")
            Me.columnEInvoiceItemDescription = MyBase.Columns("EInvoiceItemDescription")
            Me.columnEInvoiceItemUnitPrice = MyBase.Columns("EInvoiceItemUnitPrice")
            Me.columnAcEInvoiceItemTaxTypeID = MyBase.Columns("AcEInvoiceItemTaxTypeID")
            Me.columnEInvoiceItemTaxRate = MyBase.Columns("EInvoiceItemTaxRate")
            Me.columnEInvoiceItemTaxAmount = MyBase.Columns("EInvoiceItemTaxAmount")
            Me.columnEInvoiceItemTaxExemptionDetails = MyBase.Columns("EInvoiceItemTaxExemptionDetails")
            Me.columnEInvoiceItemAmountExemptedFromTax = MyBase.Columns("EInvoiceItemAmountExemptedFromTax")
            Me.columnEInvoiceItemSubTotal = MyBase.Columns("EInvoiceItemSubTotal")
            Me.columnEInvoiceItemTotalExcludingTax = MyBase.Columns("EInvoiceItemTotalExcludingTax")
            Me.columnEInvoiceItemQuantity = MyBase.Columns("EInvoiceItemQuantity")
            Me.columnEInvoiceItemMeasurement = MyBase.Columns("EInvoiceItemMeasurement")
            Me.columnEInvoiceItemDiscountRate = MyBase.Columns("EInvoiceItemDiscountRate")
            Me.columnEInvoiceItemDiscountAmount = MyBase.Columns("EInvoiceItemDiscountAmount")
            Me.columnEInvoiceItemFeeChargeRate = MyBase.Columns("EInvoiceItemFeeChargeRate")
            Me.columnEInvoiceItemFeeChargeAmount = MyBase.Columns("EInvoiceItemFeeChargeAmount")
            Me.columnEInvoiceItemProductTariffCode = MyBase.Columns("EInvoiceItemProductTariffCode")
            Me.columnAcEInvoiceItemOriginCountryID = MyBase.Columns("AcEInvoiceItemOriginCountryID")
            Me.columnAcEInvoiceItemClassificationDesc = MyBase.Columns("AcEInvoiceItemClassificationDesc")
            Me.columnAcEInvoiceItemTaxTypeDesc = MyBase.Columns("AcEInvoiceItemTaxTypeDesc")
            Me.columnAcINCardPointExemptID = MyBase.Columns("AcINCardPointExemptID")
            Me.columnAcMRMeterTypeID = MyBase.Columns("AcMRMeterTypeID")
            Me.columnMRBillDateFrom = MyBase.Columns("MRBillDateFrom")
            Me.columnMRBillDateTo = MyBase.Columns("MRBillDateTo")
            Me.columnMRLastMeter = MyBase.Columns("MRLastMeter")
            Me.columnMRNewMeter = MyBase.Columns("MRNewMeter")
            Me.columnStockIsMeterReading = MyBase.Columns("StockIsMeterReading")
            Me.columnStockVolume = MyBase.Columns("StockVolume")
            Me.columnAcStockTypeID = MyBase.Columns("AcStockTypeID")
            Me.columnAcWSMechanicID = MyBase.Columns("AcWSMechanicID")
            Me.columnAcWSMechanicName1 = MyBase.Columns("AcWSMechanicName1")
            Me.columnAcWSMechanicID2 = MyBase.Columns("AcWSMechanicID2")
            Me.columnAcWSMechanicName2 = MyBase.Columns("AcWSMechanicName2")
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnPackageSeq = MyBase.Columns("PackageSeq")
            Me.columnMechanicCommissionAmount = MyBase.Columns("MechanicCommissionAmount")
            Me.columnMechanicCommissionAmount2 = MyBase.Columns("MechanicCommissionAmount2")
            Me.columnStockIsBatchControl = MyBase.Columns("StockIsBatchControl")
            Me.columnStockIsAutoBOM = MyBase.Columns("StockIsAutoBOM")
            Me.columnOpticalLensType = MyBase.Columns("OpticalLensType")
            Me.columnAcEInvoiceItemUnitTypeDesc = MyBase.Columns("AcEInvoiceItemUnitTypeDesc")
            Me.columnAcPeppolTransactionDID = MyBase.Columns("AcPeppolTransactionDID")
            Me.columnAcPeppolTransactionMID = MyBase.Columns("AcPeppolTransactionMID")
            Me.columnPeppolOriginalInvoiceNo = MyBase.Columns("PeppolOriginalInvoiceNo")
            Me.columnPeppolSellerItemName = MyBase.Columns("PeppolSellerItemName")
            Me.columnPeppolSellerItemID = MyBase.Columns("PeppolSellerItemID")
            Me.columnPeppolPurchaseOrderLineReference = MyBase.Columns("PeppolPurchaseOrderLineReference")
            Me.columnEInvoiceItemTotalIncludingTax = MyBase.Columns("EInvoiceItemTotalIncludingTax")
            Me.columnItemRemarkDate1 = MyBase.Columns("ItemRemarkDate1")
            Me.columnItemRemarkDate2 = MyBase.Columns("ItemRemarkDate2")
            Me.columnPeppolInvoiceID = MyBase.Columns("PeppolInvoiceID")
            Me.columnLocationStockRemark = MyBase.Columns("LocationStockRemark")
        End Sub
        
    End Class
    
End Class

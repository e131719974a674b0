Option Strict Off
Option Explicit On

Partial Public Class ims21200AcSupGoodsReturnNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReturnNoteDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupGoodsReturnNoteDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupGoodsReturnNoteDID = New Global.System.Data.DataColumn("AcSupGoodsReturnNoteDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGoodsReturnNoteDID)
            Me.columnAcSupGoodsReturnNoteMID = New Global.System.Data.DataColumn("AcSupGoodsReturnNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGoodsReturnNoteMID)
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
            Me.columnSupplierSKU = New Global.System.Data.DataColumn("SupplierSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierSKU)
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
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnStockIsBatchControl = New Global.System.Data.DataColumn("StockIsBatchControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsBatchControl)
            Me.columnOpticalLensType = New Global.System.Data.DataColumn("OpticalLensType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpticalLensType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupGoodsReturnNoteD", New Global.System.Data.DataColumn() {Me.columnAcSupGoodsReturnNoteDID}, true))
            Me.columnAcSupGoodsReturnNoteDID.AllowDBNull = false
            Me.columnAcSupGoodsReturnNoteDID.Unique = true
            Me.columnAcSupGoodsReturnNoteDID.Caption = "Record ID"
            Me.columnAcSupGoodsReturnNoteDID.MaxLength = 40
            Me.columnAcSupGoodsReturnNoteMID.AllowDBNull = false
            Me.columnAcSupGoodsReturnNoteMID.Caption = "Document Number"
            Me.columnAcSupGoodsReturnNoteMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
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
            Me.columnItemTaxAmount.Caption = "Tax Amount"
            Me.columnItemTotalPrice.AllowDBNull = false
            Me.columnItemTotalPrice.Caption = "Total Price"
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemLocalGrossTotal.AllowDBNull = false
            Me.columnItemLocalGrossTotal.Caption = "Local Gross Total"
            Me.columnItemLocalDiscountAmount.AllowDBNull = false
            Me.columnItemLocalDiscountAmount.Caption = "Local Discount Amount"
            Me.columnItemLocalTaxAmount.AllowDBNull = false
            Me.columnItemLocalTaxAmount.Caption = "Local Tax Amount"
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
            Me.columnMatchItemNo.Caption = "Match Item Number"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcTaxID.Caption = "GST Code"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnItemIsGSTInclusive.AllowDBNull = false
            Me.columnItemIsGSTInclusive.Caption = "Price Inclusive GST"
            Me.columnItemIsGSTInclusive.MaxLength = 1
            Me.columnItemIsCapitalGoods.AllowDBNull = false
            Me.columnItemIsCapitalGoods.Caption = "Is Capital Goods"
            Me.columnItemIsCapitalGoods.MaxLength = 1
            Me.columnItemGSTPercent.AllowDBNull = false
            Me.columnItemGSTPercent.Caption = "GST Percent"
            Me.columnItemUnitPriceInput.AllowDBNull = false
            Me.columnItemUnitPriceInput.Caption = "Unit Price"
            Me.columnItemUnitPriceWithGST.AllowDBNull = false
            Me.columnItemUnitPriceWithGST.Caption = "Unit Price (With GST)"
            Me.columnItemUnitPriceWithoutGST.AllowDBNull = false
            Me.columnItemUnitPriceWithoutGST.Caption = "Unit Price (Without GST)"
            Me.columnItemGrossTotalWithGST.AllowDBNull = false
            Me.columnItemGrossTotalWithGST.Caption = "Gross Total (With GST)"
            Me.columnItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnItemGrossTotalWithoutGST.Caption = "Gross Total (Without GST)"
            Me.columnItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithGST.Caption = "Discount Amount (With GST)"
            Me.columnItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithoutGST.Caption = "Discount Amount (Without GST)"
            Me.columnItemTotalPriceWithGST.AllowDBNull = false
            Me.columnItemTotalPriceWithGST.Caption = "Total Price (With GST)"
            Me.columnItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemTotalPriceWithoutGST.Caption = "Total Price (Without GST)"
            Me.columnItemGSTAmount.AllowDBNull = false
            Me.columnItemGSTAmount.Caption = "GST Amount"
            Me.columnItemLocalGSTAmount.AllowDBNull = false
            Me.columnItemLocalGSTAmount.Caption = "Local GST Amount"
            Me.columnItemLocalGrossTotalWithGST.AllowDBNull = false
            Me.columnItemLocalGrossTotalWithGST.Caption = "Local Gross Total (With GST)"
            Me.columnItemLocalGrossTotalWithoutGST.AllowDBNull = false
            Me.columnItemLocalGrossTotalWithoutGST.Caption = "Local Gross Total (Without GST)"
            Me.columnItemLocalDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemLocalDiscountAmountWithGST.Caption = "Local Discount Amount (With GST)"
            Me.columnItemLocalDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemLocalDiscountAmountWithoutGST.Caption = "Local Discount Amount (Without GST)"
            Me.columnItemLocalTotalPriceWithGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithGST.Caption = "Local Total Price (With GST)"
            Me.columnItemLocalTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithoutGST.Caption = "Local Total Price (Without GST)"
            Me.columnAccountNoItem.AllowDBNull = false
            Me.columnAccountNoItem.Caption = "Account Number (Item)"
            Me.columnAccountNoItem.MaxLength = 20
            Me.columnAccountNoGST.AllowDBNull = false
            Me.columnAccountNoGST.Caption = "Account Number (GST)"
            Me.columnAccountNoGST.MaxLength = 20
            Me.columnAccountDescItem.AllowDBNull = false
            Me.columnAccountDescItem.Caption = "Account Description (Item)"
            Me.columnAccountDescItem.MaxLength = 100
            Me.columnAccountDescGST.Caption = "Account Description (GST)"
            Me.columnAccountDescGST.MaxLength = 100
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription2.Caption = "Stock Description 2"
            Me.columnStockUOMRate.Caption = "Stock UOM Rate"
            Me.columnStockBarcode.Caption = "Stock Barcode"
            Me.columnStockBarcode.MaxLength = 40
            Me.columnAcStockBrandID.Caption = "Stock Brand ID"
            Me.columnAcStockCategoryID.Caption = "Stock Category ID"
            Me.columnAcStockGroupID.Caption = "Stock Group ID"
            Me.columnAcStockColorID.Caption = "Stock Color ID"
            Me.columnAcStockSizeID.Caption = "Stock Size ID"
            Me.columnAcStockUDGroup1ID.Caption = "Stock UD Group 1 ID"
            Me.columnAcStockUDGroup2ID.Caption = "Stock UD Group 2 ID"
            Me.columnAcStockUDGroup3ID.Caption = "Stock UD Group 3 ID"
            Me.columnStockArticleNo.Caption = "Stock Article Number"
            Me.columnStockISBN.Caption = "Stock ISBN"
            Me.columnAcStockUOMIDBaseID.Caption = "Based UOM ID"
            Me.columnAcStockUOMDesc.Caption = "UOM Description"
            Me.columnAcStockUOMDescBase.Caption = "Based UOM Description"
            Me.columnAcStockBrandDesc.Caption = "Stock Brand Description"
            Me.columnAcStockCategoryDesc.Caption = "Stock Category Description"
            Me.columnAcStockGroupDesc.Caption = "Stock Group Description"
            Me.columnAcStockColorDesc.Caption = "Stock Color Description"
            Me.columnAcStockSizeDesc.Caption = "Stock Size Description"
            Me.columnAcStockUDGroup1Desc.Caption = "Stock UD Group 1 Description"
            Me.columnAcStockUDGroup2Desc.Caption = "Stock UD Group 2 Description"
            Me.columnAcStockUDGroup3Desc.Caption = "Stock UD Group 3 Description"
            Me.columnSupplierSKU.MaxLength = 40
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
            Me.columnStockIsSerialNumber.Caption = "Serial Number Stock"
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnTaxType.Caption = "Tax Type"
            Me.columnTaxType.MaxLength = 20
            Me.columnStockIsBatchControl.Caption = "Batch Control Stock"
            Me.columnStockIsBatchControl.MaxLength = 1
            Me.columnOpticalLensType.Caption = "Optical Lens Type"
            Me.columnOpticalLensType.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupGoodsReturnNoteDRow() As AcSupGoodsReturnNoteDRow
            Return CType(Me.NewRow,AcSupGoodsReturnNoteDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupGoodsReturnNoteDRow(builder)
        End Function
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims25860AcApprovalSupPurchaseOrderSubsidiaryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderSubsidiaryDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderSubsidiaryDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID = New Global.System.Data.DataColumn("AcApprovalSupPurchaseOrderSubsidiaryDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID)
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryMID = New Global.System.Data.DataColumn("AcApprovalSupPurchaseOrderSubsidiaryMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalSupPurchaseOrderSubsidiaryMID)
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
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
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
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
            Me.columnRequestItemUnitPrice = New Global.System.Data.DataColumn("RequestItemUnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemUnitPrice)
            Me.columnRequestItemQuantity = New Global.System.Data.DataColumn("RequestItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemQuantity)
            Me.columnRequestItemGrossTotal = New Global.System.Data.DataColumn("RequestItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemGrossTotal)
            Me.columnRequestItemDiscountType = New Global.System.Data.DataColumn("RequestItemDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemDiscountType)
            Me.columnRequestItemDiscountAmount = New Global.System.Data.DataColumn("RequestItemDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemDiscountAmount)
            Me.columnRequestItemTaxInput = New Global.System.Data.DataColumn("RequestItemTaxInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemTaxInput)
            Me.columnRequestItemTaxAmount = New Global.System.Data.DataColumn("RequestItemTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemTaxAmount)
            Me.columnRequestItemTotalPrice = New Global.System.Data.DataColumn("RequestItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemTotalPrice)
            Me.columnRequestItemLocalGrossTotal = New Global.System.Data.DataColumn("RequestItemLocalGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalGrossTotal)
            Me.columnRequestItemLocalDiscountAmount = New Global.System.Data.DataColumn("RequestItemLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalDiscountAmount)
            Me.columnRequestItemLocalTaxAmount = New Global.System.Data.DataColumn("RequestItemLocalTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalTaxAmount)
            Me.columnRequestItemLocalTotalPrice = New Global.System.Data.DataColumn("RequestItemLocalTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalTotalPrice)
            Me.columnRequestItemIsGSTInclusive = New Global.System.Data.DataColumn("RequestItemIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemIsGSTInclusive)
            Me.columnRequestItemGSTPercent = New Global.System.Data.DataColumn("RequestItemGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemGSTPercent)
            Me.columnRequestItemUnitPriceInput = New Global.System.Data.DataColumn("RequestItemUnitPriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemUnitPriceInput)
            Me.columnRequestItemUnitPriceWithGST = New Global.System.Data.DataColumn("RequestItemUnitPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemUnitPriceWithGST)
            Me.columnRequestItemUnitPriceWithoutGST = New Global.System.Data.DataColumn("RequestItemUnitPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemUnitPriceWithoutGST)
            Me.columnRequestItemGrossTotalWithGST = New Global.System.Data.DataColumn("RequestItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemGrossTotalWithGST)
            Me.columnRequestItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("RequestItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemGrossTotalWithoutGST)
            Me.columnRequestItemDiscountAmountWithGST = New Global.System.Data.DataColumn("RequestItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemDiscountAmountWithGST)
            Me.columnRequestItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("RequestItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemDiscountAmountWithoutGST)
            Me.columnRequestItemTotalPriceWithGST = New Global.System.Data.DataColumn("RequestItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemTotalPriceWithGST)
            Me.columnRequestItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("RequestItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemTotalPriceWithoutGST)
            Me.columnRequestItemGSTAmount = New Global.System.Data.DataColumn("RequestItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemGSTAmount)
            Me.columnRequestItemLocalGSTAmount = New Global.System.Data.DataColumn("RequestItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalGSTAmount)
            Me.columnRequestItemLocalGrossTotalWithGST = New Global.System.Data.DataColumn("RequestItemLocalGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalGrossTotalWithGST)
            Me.columnRequestItemLocalGrossTotalWithoutGST = New Global.System.Data.DataColumn("RequestItemLocalGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalGrossTotalWithoutGST)
            Me.columnRequestItemLocalDiscountAmountWithGST = New Global.System.Data.DataColumn("RequestItemLocalDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalDiscountAmountWithGST)
            Me.columnRequestItemLocalDiscountAmountWithoutGST = New Global.System.Data.DataColumn("RequestItemLocalDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalDiscountAmountWithoutGST)
            Me.columnRequestItemLocalTotalPriceWithGST = New Global.System.Data.DataColumn("RequestItemLocalTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalTotalPriceWithGST)
            Me.columnRequestItemLocalTotalPriceWithoutGST = New Global.System.Data.DataColumn("RequestItemLocalTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestItemLocalTotalPriceWithoutGST)
            Me.columnItemApprovalStatus = New Global.System.Data.DataColumn("ItemApprovalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemApprovalStatus)
            Me.columnItemApprovalPerformedBy = New Global.System.Data.DataColumn("ItemApprovalPerformedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemApprovalPerformedBy)
            Me.columnItemApprovalPerformedDate = New Global.System.Data.DataColumn("ItemApprovalPerformedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemApprovalPerformedDate)
            Me.columnItemApprovalRemark = New Global.System.Data.DataColumn("ItemApprovalRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemApprovalRemark)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockDescription2 = New Global.System.Data.DataColumn("StockDescription2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription2)
            Me.columnStockUOMRate = New Global.System.Data.DataColumn("StockUOMRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockUOMRate)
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
            Me.columnStockIsSerialNumber = New Global.System.Data.DataColumn("StockIsSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsSerialNumber)
            Me.columnAccountDescItem = New Global.System.Data.DataColumn("AccountDescItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescItem)
            Me.columnAccountDescGST = New Global.System.Data.DataColumn("AccountDescGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGST)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnSupplierSKURemark = New Global.System.Data.DataColumn("SupplierSKURemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierSKURemark)
            Me.columnStockIsBatchControl = New Global.System.Data.DataColumn("StockIsBatchControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsBatchControl)
            Me.columnAcStockUOMID_Sell = New Global.System.Data.DataColumn("AcStockUOMID_Sell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID_Sell)
            Me.columnStockUOMRate_Sell = New Global.System.Data.DataColumn("StockUOMRate_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockUOMRate_Sell)
            Me.columnStockUOMRate_Cost_To_Sell = New Global.System.Data.DataColumn("StockUOMRate_Cost_To_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockUOMRate_Cost_To_Sell)
            Me.columnItemQuantity_Cost = New Global.System.Data.DataColumn("ItemQuantity_Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity_Cost)
            Me.columnItemQuantity_Sell = New Global.System.Data.DataColumn("ItemQuantity_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity_Sell)
            Me.columnItemUnitPrice_Sell = New Global.System.Data.DataColumn("ItemUnitPrice_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPrice_Sell)
            Me.columnItemGrossTotal_Cost = New Global.System.Data.DataColumn("ItemGrossTotal_Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotal_Cost)
            Me.columnItemGrossTotal_Sell = New Global.System.Data.DataColumn("ItemGrossTotal_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotal_Sell)
            Me.columnItemTotalPriceWithoutGST_Cost = New Global.System.Data.DataColumn("ItemTotalPriceWithoutGST_Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithoutGST_Cost)
            Me.columnItemTotalPriceWithoutGST_Sell = New Global.System.Data.DataColumn("ItemTotalPriceWithoutGST_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithoutGST_Sell)
            Me.columnItemGrossProfitAmount = New Global.System.Data.DataColumn("ItemGrossProfitAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossProfitAmount)
            Me.columnItemGrossProfitPercent = New Global.System.Data.DataColumn("ItemGrossProfitPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossProfitPercent)
            Me.columnItemSalesTrend_Quantity_1Month = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_1Month", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_1Month)
            Me.columnItemSalesTrend_Quantity_3Month = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_3Month", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_3Month)
            Me.columnItemSalesTrend_Quantity_6Month = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_6Month", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_6Month)
            Me.columnItemSalesTrend_Quantity_12Month = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_12Month", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_12Month)
            Me.columnItemSalesTrend_Quantity_1Month_Avg = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_1Month_Avg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_1Month_Avg)
            Me.columnItemSalesTrend_Quantity_3Month_Avg = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_3Month_Avg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_3Month_Avg)
            Me.columnItemSalesTrend_Quantity_6Month_Avg = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_6Month_Avg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_6Month_Avg)
            Me.columnItemSalesTrend_Quantity_12Month_Avg = New Global.System.Data.DataColumn("ItemSalesTrend_Quantity_12Month_Avg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSalesTrend_Quantity_12Month_Avg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcApprovalSupPurchaseOrderD", New Global.System.Data.DataColumn() {Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID}, true))
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID.AllowDBNull = false
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID.Unique = true
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID.Caption = "Record ID"
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryDID.MaxLength = 40
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryMID.AllowDBNull = false
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryMID.Caption = "Document Number"
            Me.columnAcApprovalSupPurchaseOrderSubsidiaryMID.MaxLength = 20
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
            Me.columnItemDiscountType.MaxLength = 20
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
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.Caption = "Match Is Active"
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.Caption = "Match Document Number"
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchItemNo.Caption = "Match Item Number"
            Me.columnSupplierSKU.Caption = "Supplier SKU"
            Me.columnSupplierSKU.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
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
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnStockBarcode.Caption = "Stock Barcode"
            Me.columnStockBarcode.MaxLength = 40
            Me.columnItemRemark3.Caption = "Remark 3"
            Me.columnRequestItemUnitPrice.AllowDBNull = false
            Me.columnRequestItemUnitPrice.Caption = "Request Item Unit Price"
            Me.columnRequestItemQuantity.AllowDBNull = false
            Me.columnRequestItemQuantity.Caption = "Request Item Quantity"
            Me.columnRequestItemGrossTotal.AllowDBNull = false
            Me.columnRequestItemGrossTotal.Caption = "Request Item Gross Total"
            Me.columnRequestItemDiscountType.Caption = "Request Item Discount Type"
            Me.columnRequestItemDiscountType.MaxLength = 20
            Me.columnRequestItemDiscountAmount.AllowDBNull = false
            Me.columnRequestItemDiscountAmount.Caption = "Request Item Discount Amount"
            Me.columnRequestItemTaxInput.Caption = "Request Item Tax Input"
            Me.columnRequestItemTaxInput.MaxLength = 20
            Me.columnRequestItemTaxAmount.AllowDBNull = false
            Me.columnRequestItemTaxAmount.Caption = "Request Item Tax Amount"
            Me.columnRequestItemTotalPrice.AllowDBNull = false
            Me.columnRequestItemTotalPrice.Caption = "Request Item Total Price"
            Me.columnRequestItemLocalGrossTotal.AllowDBNull = false
            Me.columnRequestItemLocalGrossTotal.Caption = "Request Item Local Gross Total"
            Me.columnRequestItemLocalDiscountAmount.AllowDBNull = false
            Me.columnRequestItemLocalDiscountAmount.Caption = "Request Item Local Discount Amount"
            Me.columnRequestItemLocalTaxAmount.AllowDBNull = false
            Me.columnRequestItemLocalTaxAmount.Caption = "Request Item Local Tax Amount"
            Me.columnRequestItemLocalTotalPrice.AllowDBNull = false
            Me.columnRequestItemLocalTotalPrice.Caption = "Request Item Local Total Price"
            Me.columnRequestItemIsGSTInclusive.AllowDBNull = false
            Me.columnRequestItemIsGSTInclusive.Caption = "Request Item Is Tax Inclusive"
            Me.columnRequestItemIsGSTInclusive.MaxLength = 1
            Me.columnRequestItemGSTPercent.AllowDBNull = false
            Me.columnRequestItemGSTPercent.Caption = "Request Item Tax Percent"
            Me.columnRequestItemUnitPriceInput.AllowDBNull = false
            Me.columnRequestItemUnitPriceInput.Caption = "Request Item Unit Price Input"
            Me.columnRequestItemUnitPriceWithGST.AllowDBNull = false
            Me.columnRequestItemUnitPriceWithGST.Caption = "Request Item Unit Price (With Tax)"
            Me.columnRequestItemUnitPriceWithoutGST.AllowDBNull = false
            Me.columnRequestItemUnitPriceWithoutGST.Caption = "Request Item Unit Price (Without Tax)"
            Me.columnRequestItemGrossTotalWithGST.AllowDBNull = false
            Me.columnRequestItemGrossTotalWithGST.Caption = "Request Item Gross Total (With Tax)"
            Me.columnRequestItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnRequestItemGrossTotalWithoutGST.Caption = "Request Item Gross Total (Without Tax)"
            Me.columnRequestItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnRequestItemDiscountAmountWithGST.Caption = "Request Item Discount Amount (With Tax)"
            Me.columnRequestItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnRequestItemDiscountAmountWithoutGST.Caption = "Request Item Discount Amount (Without Tax)"
            Me.columnRequestItemTotalPriceWithGST.AllowDBNull = false
            Me.columnRequestItemTotalPriceWithGST.Caption = "Request Item Total Price (With Tax)"
            Me.columnRequestItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnRequestItemTotalPriceWithoutGST.Caption = "Request Item Total Price (Without Tax)"
            Me.columnRequestItemGSTAmount.AllowDBNull = false
            Me.columnRequestItemGSTAmount.Caption = "Request Item Tax Amount"
            Me.columnRequestItemLocalGSTAmount.AllowDBNull = false
            Me.columnRequestItemLocalGSTAmount.Caption = "Request Item Local Tax Amount"
            Me.columnRequestItemLocalGrossTotalWithGST.AllowDBNull = false
            Me.columnRequestItemLocalGrossTotalWithGST.Caption = "Request Item Local Gross Total (With Tax)"
            Me.columnRequestItemLocalGrossTotalWithoutGST.AllowDBNull = false
            Me.columnRequestItemLocalGrossTotalWithoutGST.Caption = "Request Item Local Gross Total (Without Tax)"
            Me.columnRequestItemLocalDiscountAmountWithGST.AllowDBNull = false
            Me.columnRequestItemLocalDiscountAmountWithGST.Caption = "Request Item Local Discount Amount (With Tax)"
            Me.columnRequestItemLocalDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnRequestItemLocalDiscountAmountWithoutGST.Caption = "Request Item Local Discount Amount (Without Tax)"
            Me.columnRequestItemLocalTotalPriceWithGST.AllowDBNull = false
            Me.columnRequestItemLocalTotalPriceWithGST.Caption = "Request Item Local Total Price (With Tax)"
            Me.columnRequestItemLocalTotalPriceWithoutGST.AllowDBNull = false
            Me.columnRequestItemLocalTotalPriceWithoutGST.Caption = "Request Item Local Total Price (Without Tax)"
            Me.columnItemApprovalStatus.Caption = "Item Approval Status"
            Me.columnItemApprovalStatus.MaxLength = 20
            Me.columnItemApprovalPerformedBy.AllowDBNull = false
            Me.columnItemApprovalPerformedBy.Caption = "Item Approval Performed By"
            Me.columnItemApprovalPerformedBy.MaxLength = 20
            Me.columnItemApprovalPerformedDate.Caption = "Item Approval Performed Date"
            Me.columnItemApprovalRemark.Caption = "Item Approval Remark"
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockDescription2.Caption = "Stock Description 2"
            Me.columnStockDescription2.MaxLength = 100
            Me.columnStockUOMRate.Caption = "Stock UOM Rate"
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
            Me.columnStockIsSerialNumber.Caption = "Serial Number Stock"
            Me.columnStockIsSerialNumber.MaxLength = 1
            Me.columnAccountDescItem.Caption = "Account Description (Item)"
            Me.columnAccountDescItem.MaxLength = 100
            Me.columnAccountDescGST.Caption = "Account Description (Tax)"
            Me.columnAccountDescGST.MaxLength = 100
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnTaxType.Caption = "Tax Type"
            Me.columnTaxType.MaxLength = 20
            Me.columnSupplierSKURemark.Caption = "Supplier SKU Remark"
            Me.columnSupplierSKURemark.MaxLength = 100
            Me.columnStockIsBatchControl.Caption = "Batch Control Stock"
            Me.columnStockIsBatchControl.MaxLength = 1
            Me.columnAcStockUOMID_Sell.Caption = "UOM ID (Sell)"
            Me.columnAcStockUOMID_Sell.MaxLength = 20
            Me.columnStockUOMRate_Sell.AllowDBNull = false
            Me.columnStockUOMRate_Sell.Caption = "UOM Rate (Sell)"
            Me.columnStockUOMRate_Sell.DefaultValue = CType(1D,Decimal)
            Me.columnStockUOMRate_Cost_To_Sell.AllowDBNull = false
            Me.columnStockUOMRate_Cost_To_Sell.Caption = "UOM Rate (Cost To Sell)"
            Me.columnStockUOMRate_Cost_To_Sell.DefaultValue = CType(1D,Decimal)
            Me.columnItemQuantity_Cost.AllowDBNull = false
            Me.columnItemQuantity_Cost.Caption = "Quantity (Cost)"
            Me.columnItemQuantity_Sell.AllowDBNull = false
            Me.columnItemQuantity_Sell.Caption = "Quantity (Sell)"
            Me.columnItemQuantity_Sell.DefaultValue = CType(0D,Decimal)
            Me.columnItemUnitPrice_Sell.AllowDBNull = false
            Me.columnItemUnitPrice_Sell.Caption = "Unit Price (Sell)"
            Me.columnItemUnitPrice_Sell.DefaultValue = CType(0D,Decimal)
            Me.columnItemGrossTotal_Cost.AllowDBNull = false
            Me.columnItemGrossTotal_Cost.Caption = "Gross Total (Cost)"
            Me.columnItemGrossTotal_Cost.DefaultValue = CType(0D,Decimal)
            Me.columnItemGrossTotal_Sell.AllowDBNull = false
            Me.columnItemGrossTotal_Sell.Caption = "Gross Total (Sell)"
            Me.columnItemGrossTotal_Sell.DefaultValue = CType(0D,Decimal)
            Me.columnItemTotalPriceWithoutGST_Cost.AllowDBNull = false
            Me.columnItemTotalPriceWithoutGST_Cost.Caption = "Total Cost"
            Me.columnItemTotalPriceWithoutGST_Cost.DefaultValue = CType(0D,Decimal)
            Me.columnItemTotalPriceWithoutGST_Sell.AllowDBNull = false
            Me.columnItemTotalPriceWithoutGST_Sell.Caption = "Total Selling"
            Me.columnItemTotalPriceWithoutGST_Sell.DefaultValue = CType(0D,Decimal)
            Me.columnItemGrossProfitAmount.AllowDBNull = false
            Me.columnItemGrossProfitAmount.Caption = "Gross Profit"
            Me.columnItemGrossProfitAmount.DefaultValue = CType(0D,Decimal)
            Me.columnItemGrossProfitPercent.AllowDBNull = false
            Me.columnItemGrossProfitPercent.Caption = "Gross Profit (%)"
            Me.columnItemGrossProfitPercent.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_1Month.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_1Month.Caption = "Sales Trend Quantity (1 Month)"
            Me.columnItemSalesTrend_Quantity_1Month.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_3Month.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_3Month.Caption = "Sales Trend Quantity (3 Month)"
            Me.columnItemSalesTrend_Quantity_3Month.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_6Month.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_6Month.Caption = "Sales Trend Quantity (6 Month)"
            Me.columnItemSalesTrend_Quantity_6Month.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_12Month.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_12Month.Caption = "Sales Trend Quantity (12 Month)"
            Me.columnItemSalesTrend_Quantity_12Month.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_1Month_Avg.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_1Month_Avg.Caption = "Sales Trend Quantity (1 Month Avg)"
            Me.columnItemSalesTrend_Quantity_1Month_Avg.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_3Month_Avg.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_3Month_Avg.Caption = "Sales Trend Quantity (3 Month Avg)"
            Me.columnItemSalesTrend_Quantity_3Month_Avg.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_6Month_Avg.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_6Month_Avg.Caption = "Sales Trend Quantity (6 Month Avg)"
            Me.columnItemSalesTrend_Quantity_6Month_Avg.DefaultValue = CType(0D,Decimal)
            Me.columnItemSalesTrend_Quantity_12Month_Avg.AllowDBNull = false
            Me.columnItemSalesTrend_Quantity_12Month_Avg.Caption = "Sales Trend Quantity (12 Month Avg)"
            Me.columnItemSalesTrend_Quantity_12Month_Avg.DefaultValue = CType(0D,Decimal)
        End Sub
        
    End Class
    
End Class

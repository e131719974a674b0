Option Strict Off
Option Explicit On

Partial Public Class ims21070AcDepositDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnRecNo = New Global.System.Data.DataColumn("RecNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecNo)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnItemNotes = New Global.System.Data.DataColumn("ItemNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNotes)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
            Me.columnItemCost = New Global.System.Data.DataColumn("ItemCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCost)
            Me.columnItemQuantity = New Global.System.Data.DataColumn("ItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemPrice = New Global.System.Data.DataColumn("ItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPrice)
            Me.columnItemAmount = New Global.System.Data.DataColumn("ItemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAmount)
            Me.columnItemDiscount1Amount = New Global.System.Data.DataColumn("ItemDiscount1Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount1Amount)
            Me.columnItemDiscount2Amount = New Global.System.Data.DataColumn("ItemDiscount2Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount2Amount)
            Me.columnItemDiscount3Amount = New Global.System.Data.DataColumn("ItemDiscount3Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount3Amount)
            Me.columnItemDiscount1Percent = New Global.System.Data.DataColumn("ItemDiscount1Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount1Percent)
            Me.columnItemDiscount2Percent = New Global.System.Data.DataColumn("ItemDiscount2Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount2Percent)
            Me.columnItemDiscount3Percent = New Global.System.Data.DataColumn("ItemDiscount3Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscount3Percent)
            Me.columnItemTotal = New Global.System.Data.DataColumn("ItemTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotal)
            Me.columnItemPromotionPrice = New Global.System.Data.DataColumn("ItemPromotionPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPromotionPrice)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
            Me.columnAcDiscountCode = New Global.System.Data.DataColumn("AcDiscountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountCode)
            Me.columnDiscountReason = New Global.System.Data.DataColumn("DiscountReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountReason)
            Me.columnVoidReason = New Global.System.Data.DataColumn("VoidReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidReason)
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
            Me.columnIsTradeIn = New Global.System.Data.DataColumn("IsTradeIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTradeIn)
            Me.columnAcDiscountDesc = New Global.System.Data.DataColumn("AcDiscountDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountDesc)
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
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnItemIsGSTExclusive = New Global.System.Data.DataColumn("ItemIsGSTExclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsGSTExclusive)
            Me.columnItemIsGSTInclusive = New Global.System.Data.DataColumn("ItemIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsGSTInclusive)
            Me.columnItemIsCapitalGoods = New Global.System.Data.DataColumn("ItemIsCapitalGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsCapitalGoods)
            Me.columnItemGSTPercent = New Global.System.Data.DataColumn("ItemGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTPercent)
            Me.columnItemPriceInput = New Global.System.Data.DataColumn("ItemPriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPriceInput)
            Me.columnItemPriceWithGST = New Global.System.Data.DataColumn("ItemPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPriceWithGST)
            Me.columnItemPriceWithoutGST = New Global.System.Data.DataColumn("ItemPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPriceWithoutGST)
            Me.columnItemDiscountType = New Global.System.Data.DataColumn("ItemDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountType)
            Me.columnItemDiscountAmount = New Global.System.Data.DataColumn("ItemDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmount)
            Me.columnItemDiscountAmountWithGST = New Global.System.Data.DataColumn("ItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmountWithGST)
            Me.columnItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("ItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmountWithoutGST)
            Me.columnItemTotalWithGST = New Global.System.Data.DataColumn("ItemTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalWithGST)
            Me.columnItemTotalWithoutGST = New Global.System.Data.DataColumn("ItemTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalWithoutGST)
            Me.columnItemGSTAmount = New Global.System.Data.DataColumn("ItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTAmount)
            Me.columnItemLocalGSTAmount = New Global.System.Data.DataColumn("ItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTAmount)
            Me.columnAccountNoItem = New Global.System.Data.DataColumn("AccountNoItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoItem)
            Me.columnAccountNoGST = New Global.System.Data.DataColumn("AccountNoGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGST)
            Me.columnAccountDescItem = New Global.System.Data.DataColumn("AccountDescItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescItem)
            Me.columnAccountDescGST = New Global.System.Data.DataColumn("AccountDescGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGST)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnAcINCardPointExemptID = New Global.System.Data.DataColumn("AcINCardPointExemptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardPointExemptID)
            Me.columnOpticalLensType = New Global.System.Data.DataColumn("OpticalLensType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpticalLensType)
            Me.columnItemRemarkDate1 = New Global.System.Data.DataColumn("ItemRemarkDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemarkDate1)
            Me.columnItemRemarkDate2 = New Global.System.Data.DataColumn("ItemRemarkDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemarkDate2)
            Me.columnRefundReason = New Global.System.Data.DataColumn("RefundReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReason)
            Me.columnRefundReasonRemark = New Global.System.Data.DataColumn("RefundReasonRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReasonRemark)
            Me.columnRefundApprovedBy = New Global.System.Data.DataColumn("RefundApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundApprovedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCSD", New Global.System.Data.DataColumn() {Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Caption = "Document Number"
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnRecNo.Caption = "Record Number"
            Me.columnRecNo.MaxLength = 5
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockBarcode.Caption = "Barcode"
            Me.columnStockBarcode.MaxLength = 40
            Me.columnItemNotes.Caption = "Item Notes"
            Me.columnItemRemark3.Caption = "Remark 3"
            Me.columnItemCost.AllowDBNull = false
            Me.columnItemCost.Caption = "Unit Cost"
            Me.columnItemQuantity.AllowDBNull = false
            Me.columnItemQuantity.Caption = "Quantity"
            Me.columnItemPrice.AllowDBNull = false
            Me.columnItemPrice.Caption = "Unit Price*"
            Me.columnItemAmount.AllowDBNull = false
            Me.columnItemAmount.Caption = "Gross Amount"
            Me.columnItemDiscount1Amount.AllowDBNull = false
            Me.columnItemDiscount1Amount.Caption = "Discount 1 Amount"
            Me.columnItemDiscount2Amount.AllowDBNull = false
            Me.columnItemDiscount2Amount.Caption = "Discount 2 Amount"
            Me.columnItemDiscount3Amount.AllowDBNull = false
            Me.columnItemDiscount3Amount.Caption = "Discount 3 Amount"
            Me.columnItemDiscount1Percent.AllowDBNull = false
            Me.columnItemDiscount1Percent.Caption = "Discount 1 Percent"
            Me.columnItemDiscount2Percent.AllowDBNull = false
            Me.columnItemDiscount2Percent.Caption = "Discount 2 Percent"
            Me.columnItemDiscount3Percent.AllowDBNull = false
            Me.columnItemDiscount3Percent.Caption = "Discount 3 Percent"
            Me.columnItemTotal.AllowDBNull = false
            Me.columnItemTotal.Caption = "Total Price"
            Me.columnItemPromotionPrice.AllowDBNull = false
            Me.columnItemPromotionPrice.Caption = "Unit Price (Promotion)"
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.Caption = "Salesman ID"
            Me.columnAcSalesmanID.MaxLength = 20
            Me.columnAcDiscountCode.Caption = "Discount Code"
            Me.columnAcDiscountCode.MaxLength = 50
            Me.columnDiscountReason.Caption = "Discount Reason"
            Me.columnDiscountReason.MaxLength = 100
            Me.columnVoidReason.Caption = "Void Reason"
            Me.columnVoidReason.MaxLength = 100
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            Me.columnIsTradeIn.AllowDBNull = false
            Me.columnIsTradeIn.Caption = "Is Trade In"
            Me.columnIsTradeIn.MaxLength = 1
            Me.columnAcDiscountDesc.Caption = "Discount Description"
            Me.columnAcDiscountDesc.MaxLength = 100
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription2.Caption = "Stock Description 2"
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
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcTaxID.Caption = "Tax Code"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnItemIsGSTExclusive.AllowDBNull = false
            Me.columnItemIsGSTExclusive.Caption = "Price Exclusive Tax"
            Me.columnItemIsGSTExclusive.MaxLength = 1
            Me.columnItemIsGSTInclusive.AllowDBNull = false
            Me.columnItemIsGSTInclusive.Caption = "Price Inclusive Tax"
            Me.columnItemIsGSTInclusive.MaxLength = 1
            Me.columnItemIsCapitalGoods.AllowDBNull = false
            Me.columnItemIsCapitalGoods.Caption = "Is Capital Goods"
            Me.columnItemIsCapitalGoods.MaxLength = 1
            Me.columnItemGSTPercent.AllowDBNull = false
            Me.columnItemGSTPercent.Caption = "Tax Percent"
            Me.columnItemPriceInput.AllowDBNull = false
            Me.columnItemPriceInput.Caption = "Unit Price"
            Me.columnItemPriceWithGST.AllowDBNull = false
            Me.columnItemPriceWithGST.Caption = "Unit Price (With Tax)"
            Me.columnItemPriceWithoutGST.AllowDBNull = false
            Me.columnItemPriceWithoutGST.Caption = "Unit Price (Without Tax)"
            Me.columnItemDiscountType.Caption = "Discount"
            Me.columnItemDiscountType.MaxLength = 50
            Me.columnItemDiscountAmount.AllowDBNull = false
            Me.columnItemDiscountAmount.Caption = "Discount Amount"
            Me.columnItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithGST.Caption = "Discount Amount (With Tax)"
            Me.columnItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithoutGST.Caption = "Discount Amount (Without GST)"
            Me.columnItemTotalWithGST.AllowDBNull = false
            Me.columnItemTotalWithGST.Caption = "Total Price (With Tax)"
            Me.columnItemTotalWithoutGST.AllowDBNull = false
            Me.columnItemTotalWithoutGST.Caption = "Total Price (Without Tax)"
            Me.columnItemGSTAmount.AllowDBNull = false
            Me.columnItemGSTAmount.Caption = "Tax Amount"
            Me.columnItemLocalGSTAmount.AllowDBNull = false
            Me.columnItemLocalGSTAmount.Caption = "Local Tax Amount"
            Me.columnAccountNoItem.AllowDBNull = false
            Me.columnAccountNoItem.Caption = "Account Number (Item)"
            Me.columnAccountNoItem.MaxLength = 20
            Me.columnAccountNoGST.AllowDBNull = false
            Me.columnAccountNoGST.Caption = "Account Number (Tax)"
            Me.columnAccountNoGST.MaxLength = 20
            Me.columnAccountDescItem.AllowDBNull = false
            Me.columnAccountDescItem.Caption = "Account Description (Item)"
            Me.columnAccountDescItem.MaxLength = 100
            Me.columnAccountDescGST.AllowDBNull = false
            Me.columnAccountDescGST.Caption = "Account Description (Tax)"
            Me.columnAccountDescGST.MaxLength = 100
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
            Me.columnTaxType.Caption = "Tax Type"
            Me.columnTaxType.MaxLength = 20
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnAcINCardPointExemptID.Caption = "INCard Point Exempt Setup ID"
            Me.columnAcINCardPointExemptID.MaxLength = 20
            Me.columnOpticalLensType.Caption = "Optical Lens Type"
            Me.columnOpticalLensType.MaxLength = 20
            Me.columnItemRemarkDate1.Caption = "Item Remark Date 1"
            Me.columnItemRemarkDate2.Caption = "Item Remark Date 2"
            Me.columnRefundReason.MaxLength = 100
            Me.columnRefundReasonRemark.MaxLength = 200
            Me.columnRefundApprovedBy.MaxLength = 20
            Me.ExtendedProperties.Add("Generator_RowClassName", "AcCSDRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "AcCSDRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "AcCSDRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "AcCSDDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableAcCSD")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AcCSDDeposit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCSDRow() As AcCSDRow
            Return CType(Me.NewRow,AcCSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCSDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCSDRowChanged(Me, New AcCSDRowChangeEvent(CType(e.Row,AcCSDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCSDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCSDRowChanging(Me, New AcCSDRowChangeEvent(CType(e.Row,AcCSDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

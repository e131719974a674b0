Partial Public Class ims25580AcApprovalSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcApprovalSupPurchaseOrderDRow(ByVal AcApprovalSupPurchaseOrderDID As String, ByVal AcApprovalSupPurchaseOrderMID As String, ByVal ItemNo As Integer, _
                ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal ItemUnitPrice As Decimal, _
                ByVal ItemQuantity As Decimal, ByVal ItemGrossTotal As Decimal, ByVal ItemDiscountType As String, ByVal ItemDiscountAmount As Decimal, ByVal ItemTaxInput As String, _
                ByVal ItemTaxAmount As Decimal, ByVal ItemTotalPrice As Decimal, ByVal ItemCurrencyRate As Decimal, ByVal ItemLocalGrossTotal As Decimal, ByVal ItemLocalDiscountAmount As Decimal, _
                ByVal ItemLocalTaxAmount As Decimal, ByVal ItemLocalTotalPrice As Decimal, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal MatchIsActive As String, _
                ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchItemNo As Integer, ByVal SupplierSKU As String, ByVal CreateBy As String, _
                ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcLocationID As String, _
                ByVal AcTaxID As String, ByVal ItemIsGSTInclusive As String, ByVal ItemIsCapitalGoods As String, ByVal ItemGSTPercent As Decimal, ByVal ItemUnitPriceInput As Decimal, _
                ByVal ItemUnitPriceWithGST As Decimal, ByVal ItemUnitPriceWithoutGST As Decimal, ByVal ItemGrossTotalWithGST As Decimal, ByVal ItemGrossTotalWithoutGST As Decimal, ByVal ItemDiscountAmountWithGST As Decimal, _
                ByVal ItemDiscountAmountWithoutGST As Decimal, ByVal ItemTotalPriceWithGST As Decimal, ByVal ItemTotalPriceWithoutGST As Decimal, ByVal ItemGSTAmount As Decimal, ByVal ItemLocalGSTAmount As Decimal, _
                ByVal ItemLocalGrossTotalWithGST As Decimal, ByVal ItemLocalGrossTotalWithoutGST As Decimal, ByVal ItemLocalDiscountAmountWithGST As Decimal, ByVal ItemLocalDiscountAmountWithoutGST As Decimal, ByVal ItemLocalTotalPriceWithGST As Decimal, _
                ByVal ItemLocalTotalPriceWithoutGST As Decimal, ByVal AccountNoItem As String, ByVal AccountNoGST As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobID As String, _
                ByVal AcTariffID As String, ByVal StockBarcode As String, ByVal ItemRemark3 As String, ByVal RequestItemUnitPrice As Decimal, ByVal RequestItemQuantity As Decimal, _
                ByVal RequestItemGrossTotal As Decimal, ByVal RequestItemDiscountType As String, ByVal RequestItemDiscountAmount As Decimal, ByVal RequestItemTaxInput As String, ByVal RequestItemTaxAmount As Decimal, _
                ByVal RequestItemTotalPrice As Decimal, ByVal RequestItemLocalGrossTotal As Decimal, ByVal RequestItemLocalDiscountAmount As Decimal, ByVal RequestItemLocalTaxAmount As Decimal, ByVal RequestItemLocalTotalPrice As Decimal, _
                ByVal RequestItemIsGSTInclusive As String, ByVal RequestItemGSTPercent As Decimal, ByVal RequestItemUnitPriceInput As Decimal, ByVal RequestItemUnitPriceWithGST As Decimal, ByVal RequestItemUnitPriceWithoutGST As Decimal, _
                ByVal RequestItemGrossTotalWithGST As Decimal, ByVal RequestItemGrossTotalWithoutGST As Decimal, ByVal RequestItemDiscountAmountWithGST As Decimal, ByVal RequestItemDiscountAmountWithoutGST As Decimal, _
                ByVal RequestItemTotalPriceWithGST As Decimal, ByVal RequestItemTotalPriceWithoutGST As Decimal, ByVal RequestItemGSTAmount As Decimal, ByVal RequestItemLocalGSTAmount As Decimal, ByVal RequestItemLocalGrossTotalWithGST As Decimal, _
                ByVal RequestItemLocalGrossTotalWithoutGST As Decimal, ByVal RequestItemLocalDiscountAmountWithGST As Decimal, ByVal RequestItemLocalDiscountAmountWithoutGST As Decimal, ByVal RequestItemLocalTotalPriceWithGST As Decimal, _
                ByVal RequestItemLocalTotalPriceWithoutGST As Decimal, ByVal ItemApprovalStatus As String, ByVal ItemApprovalPerformedBy As String, ByVal ItemApprovalPerformedDate As Date, ByVal ItemApprovalRemark As String, _
                ByVal StockDescription1 As String, ByVal StockDescription2 As String, ByVal StockUOMRate As Decimal, ByVal AcStockBrandID As String, ByVal AcStockCategoryID As String, _
                ByVal AcStockGroupID As String, ByVal AcStockColorID As String, ByVal AcStockSizeID As String, ByVal AcStockUDGroup1ID As String, ByVal AcStockUDGroup2ID As String, _
                ByVal AcStockUDGroup3ID As String, ByVal StockArticleNo As String, ByVal StockISBN As String, ByVal AcStockUOMIDBaseID As String, ByVal AcStockUOMDesc As String, _
                ByVal AcStockUOMDescBase As String, ByVal AcStockBrandDesc As String, ByVal AcStockCategoryDesc As String, ByVal AcStockGroupDesc As String, ByVal AcStockColorDesc As String, _
                ByVal AcStockSizeDesc As String, ByVal AcStockUDGroup1Desc As String, ByVal AcStockUDGroup2Desc As String, ByVal AcStockUDGroup3Desc As String, ByVal StockIsSerialNumber As String, _
                ByVal AccountDescItem As String, ByVal AccountDescGST As String, ByVal AcLocationDesc As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, _
                ByVal TaxType As String, ByVal SupplierSKURemark As String, ByVal StockIsBatchControl As String, ByVal AcStockUOMID_Sell As String, ByVal StockUOMRate_Sell As Decimal, _
                ByVal StockUOMRate_Cost_To_Sell As Decimal, ByVal ItemQuantity_Cost As Decimal, ByVal ItemQuantity_Sell As Decimal, ByVal ItemUnitPrice_Sell As Decimal, ByVal ItemGrossTotal_Cost As Decimal, _
                ByVal ItemGrossTotal_Sell As Decimal, ByVal ItemTotalPriceWithoutGST_Cost As Decimal, ByVal ItemTotalPriceWithoutGST_Sell As Decimal, ByVal ItemGrossProfitAmount As Decimal, ByVal ItemGrossProfitPercent As Decimal, _
                ByVal ItemSalesTrend_Quantity_1Month As Decimal, ByVal ItemSalesTrend_Quantity_3Month As Decimal, ByVal ItemSalesTrend_Quantity_6Month As Decimal, ByVal ItemSalesTrend_Quantity_12Month As Decimal, ByVal ItemSalesTrend_Quantity_1Month_Avg As Decimal, _
                ByVal ItemSalesTrend_Quantity_3Month_Avg As Decimal, ByVal ItemSalesTrend_Quantity_6Month_Avg As Decimal, ByVal ItemSalesTrend_Quantity_12Month_Avg As Decimal, ByVal BalanceLocation As Decimal) As AcApprovalSupPurchaseOrderDRow
            Dim rowAcApprovalSupPurchaseOrderDRow As AcApprovalSupPurchaseOrderDRow = CType(Me.NewRow,AcApprovalSupPurchaseOrderDRow)
            Dim columnValuesArray() As Object = New Object() {AcApprovalSupPurchaseOrderDID, AcApprovalSupPurchaseOrderMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTaxInput, ItemTaxAmount, ItemTotalPrice, ItemCurrencyRate, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTaxAmount, ItemLocalTotalPrice, ItemRemark1, ItemRemark2, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, SupplierSKU, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationID, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AcAccountDepartmentID, AcAccountJobID, AcTariffID, StockBarcode, ItemRemark3, RequestItemUnitPrice, RequestItemQuantity, RequestItemGrossTotal, RequestItemDiscountType, RequestItemDiscountAmount, RequestItemTaxInput, RequestItemTaxAmount, RequestItemTotalPrice, RequestItemLocalGrossTotal, RequestItemLocalDiscountAmount, RequestItemLocalTaxAmount, RequestItemLocalTotalPrice, RequestItemIsGSTInclusive, RequestItemGSTPercent, RequestItemUnitPriceInput, RequestItemUnitPriceWithGST, RequestItemUnitPriceWithoutGST, RequestItemGrossTotalWithGST, RequestItemGrossTotalWithoutGST, RequestItemDiscountAmountWithGST, RequestItemDiscountAmountWithoutGST, RequestItemTotalPriceWithGST, RequestItemTotalPriceWithoutGST, RequestItemGSTAmount, RequestItemLocalGSTAmount, RequestItemLocalGrossTotalWithGST, RequestItemLocalGrossTotalWithoutGST, RequestItemLocalDiscountAmountWithGST, RequestItemLocalDiscountAmountWithoutGST, RequestItemLocalTotalPriceWithGST, RequestItemLocalTotalPriceWithoutGST, ItemApprovalStatus, ItemApprovalPerformedBy, ItemApprovalPerformedDate, ItemApprovalRemark, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockIsSerialNumber, AccountDescItem, AccountDescGST, AcLocationDesc, AcAccountJobDesc, AcAccountDepartmentDesc, TaxType, SupplierSKURemark, StockIsBatchControl, AcStockUOMID_Sell, StockUOMRate_Sell, StockUOMRate_Cost_To_Sell, ItemQuantity_Cost, ItemQuantity_Sell, ItemUnitPrice_Sell, ItemGrossTotal_Cost, ItemGrossTotal_Sell, ItemTotalPriceWithoutGST_Cost, ItemTotalPriceWithoutGST_Sell, ItemGrossProfitAmount, ItemGrossProfitPercent, ItemSalesTrend_Quantity_1Month, ItemSalesTrend_Quantity_3Month, ItemSalesTrend_Quantity_6Month, ItemSalesTrend_Quantity_12Month, ItemSalesTrend_Quantity_1Month_Avg, ItemSalesTrend_Quantity_3Month_Avg, ItemSalesTrend_Quantity_6Month_Avg, ItemSalesTrend_Quantity_12Month_Avg, BalanceLocation}
            rowAcApprovalSupPurchaseOrderDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcApprovalSupPurchaseOrderDRow)
            Return rowAcApprovalSupPurchaseOrderDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcApprovalSupPurchaseOrderDID(ByVal AcApprovalSupPurchaseOrderDID As String) As AcApprovalSupPurchaseOrderDRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalSupPurchaseOrderDID}),AcApprovalSupPurchaseOrderDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalSupPurchaseOrderDDataTable = CType(MyBase.Clone,AcApprovalSupPurchaseOrderDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalSupPurchaseOrderDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcApprovalSupPurchaseOrderDID = MyBase.Columns("AcApprovalSupPurchaseOrderDID")
            Me.columnAcApprovalSupPurchaseOrderMID = MyBase.Columns("AcApprovalSupPurchaseOrderMID")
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
            Me.columnItemTaxInput = MyBase.Columns("ItemTaxInput")
            Me.columnItemTaxAmount = MyBase.Columns("ItemTaxAmount")
            Me.columnItemTotalPrice = MyBase.Columns("ItemTotalPrice")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemLocalGrossTotal = MyBase.Columns("ItemLocalGrossTotal")
            Me.columnItemLocalDiscountAmount = MyBase.Columns("ItemLocalDiscountAmount")
            Me.columnItemLocalTaxAmount = MyBase.Columns("ItemLocalTaxAmount")
            Me.columnItemLocalTotalPrice = MyBase.Columns("ItemLocalTotalPrice")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnSupplierSKU = MyBase.Columns("SupplierSKU")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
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
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnRequestItemUnitPrice = MyBase.Columns("RequestItemUnitPrice")
            Me.columnRequestItemQuantity = MyBase.Columns("RequestItemQuantity")
            Me.columnRequestItemGrossTotal = MyBase.Columns("RequestItemGrossTotal")
            Me.columnRequestItemDiscountType = MyBase.Columns("RequestItemDiscountType")
            Me.columnRequestItemDiscountAmount = MyBase.Columns("RequestItemDiscountAmount")
            Me.columnRequestItemTaxInput = MyBase.Columns("RequestItemTaxInput")
            Me.columnRequestItemTaxAmount = MyBase.Columns("RequestItemTaxAmount")
            Me.columnRequestItemTotalPrice = MyBase.Columns("RequestItemTotalPrice")
            Me.columnRequestItemLocalGrossTotal = MyBase.Columns("RequestItemLocalGrossTotal")
            Me.columnRequestItemLocalDiscountAmount = MyBase.Columns("RequestItemLocalDiscountAmount")
            Me.columnRequestItemLocalTaxAmount = MyBase.Columns("RequestItemLocalTaxAmount")
            Me.columnRequestItemLocalTotalPrice = MyBase.Columns("RequestItemLocalTotalPrice")
            Me.columnRequestItemIsGSTInclusive = MyBase.Columns("RequestItemIsGSTInclusive")
            Me.columnRequestItemGSTPercent = MyBase.Columns("RequestItemGSTPercent")
            Me.columnRequestItemUnitPriceInput = MyBase.Columns("RequestItemUnitPriceInput")
            Me.columnRequestItemUnitPriceWithGST = MyBase.Columns("RequestItemUnitPriceWithGST")
            Me.columnRequestItemUnitPriceWithoutGST = MyBase.Columns("RequestItemUnitPriceWithoutGST")
            Me.columnRequestItemGrossTotalWithGST = MyBase.Columns("RequestItemGrossTotalWithGST")
            Me.columnRequestItemGrossTotalWithoutGST = MyBase.Columns("RequestItemGrossTotalWithoutGST")
            Me.columnRequestItemDiscountAmountWithGST = MyBase.Columns("RequestItemDiscountAmountWithGST")
            Me.columnRequestItemDiscountAmountWithoutGST = MyBase.Columns("RequestItemDiscountAmountWithoutGST")
            Me.columnRequestItemTotalPriceWithGST = MyBase.Columns("RequestItemTotalPriceWithGST")
            Me.columnRequestItemTotalPriceWithoutGST = MyBase.Columns("RequestItemTotalPriceWithoutGST")
            Me.columnRequestItemGSTAmount = MyBase.Columns("RequestItemGSTAmount")
            Me.columnRequestItemLocalGSTAmount = MyBase.Columns("RequestItemLocalGSTAmount")
            Me.columnRequestItemLocalGrossTotalWithGST = MyBase.Columns("RequestItemLocalGrossTotalWithGST")
            Me.columnRequestItemLocalGrossTotalWithoutGST = MyBase.Columns("RequestItemLocalGrossTotalWithoutGST")
            Me.columnRequestItemLocalDiscountAmountWithGST = MyBase.Columns("RequestItemLocalDiscountAmountWithGST")
            Me.columnRequestItemLocalDiscountAmountWithoutGST = MyBase.Columns("RequestItemLocalDiscountAmountWithoutGST")
            Me.columnRequestItemLocalTotalPriceWithGST = MyBase.Columns("RequestItemLocalTotalPriceWithGST")
            Me.columnRequestItemLocalTotalPriceWithoutGST = MyBase.Columns("RequestItemLocalTotalPriceWithoutGST")
            Me.columnItemApprovalStatus = MyBase.Columns("ItemApprovalStatus")
            Me.columnItemApprovalPerformedBy = MyBase.Columns("ItemApprovalPerformedBy")
            Me.columnItemApprovalPerformedDate = MyBase.Columns("ItemApprovalPerformedDate")
            Me.columnItemApprovalRemark = MyBase.Columns("ItemApprovalRemark")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnStockDescription2 = MyBase.Columns("StockDescription2")
            Me.columnStockUOMRate = MyBase.Columns("StockUOMRate")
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
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnAccountDescItem = MyBase.Columns("AccountDescItem")
            Me.columnAccountDescGST = MyBase.Columns("AccountDescGST")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnSupplierSKURemark = MyBase.Columns("SupplierSKURemark")
            Me.columnStockIsBatchControl = MyBase.Columns("StockIsBatchControl")
            Me.columnAcStockUOMID_Sell = MyBase.Columns("AcStockUOMID_Sell")
            Me.columnStockUOMRate_Sell = MyBase.Columns("StockUOMRate_Sell")
            Me.columnStockUOMRate_Cost_To_Sell = MyBase.Columns("StockUOMRate_Cost_To_Sell")
            Me.columnItemQuantity_Cost = MyBase.Columns("ItemQuantity_Cost")
            Me.columnItemQuantity_Sell = MyBase.Columns("ItemQuantity_Sell")
            Me.columnItemUnitPrice_Sell = MyBase.Columns("ItemUnitPrice_Sell")
            Me.columnItemGrossTotal_Cost = MyBase.Columns("ItemGrossTotal_Cost")
            Me.columnItemGrossTotal_Sell = MyBase.Columns("ItemGrossTotal_Sell")
            Me.columnItemTotalPriceWithoutGST_Cost = MyBase.Columns("ItemTotalPriceWithoutGST_Cost")
            Me.columnItemTotalPriceWithoutGST_Sell = MyBase.Columns("ItemTotalPriceWithoutGST_Sell")
            Me.columnItemGrossProfitAmount = MyBase.Columns("ItemGrossProfitAmount")
            Me.columnItemGrossProfitPercent = MyBase.Columns("ItemGrossProfitPercent")
            Me.columnItemSalesTrend_Quantity_1Month = MyBase.Columns("ItemSalesTrend_Quantity_1Month")
            Me.columnItemSalesTrend_Quantity_3Month = MyBase.Columns("ItemSalesTrend_Quantity_3Month")
            Me.columnItemSalesTrend_Quantity_6Month = MyBase.Columns("ItemSalesTrend_Quantity_6Month")
            Me.columnItemSalesTrend_Quantity_12Month = MyBase.Columns("ItemSalesTrend_Quantity_12Month")
            Me.columnItemSalesTrend_Quantity_1Month_Avg = MyBase.Columns("ItemSalesTrend_Quantity_1Month_Avg")
            Me.columnItemSalesTrend_Quantity_3Month_Avg = MyBase.Columns("ItemSalesTrend_Quantity_3Month_Avg")
            Me.columnItemSalesTrend_Quantity_6Month_Avg = MyBase.Columns("ItemSalesTrend_Quantity_6Month_Avg")
            Me.columnItemSalesTrend_Quantity_12Month_Avg = MyBase.Columns("ItemSalesTrend_Quantity_12Month_Avg")
            Me.columnBalanceLocation = MyBase.Columns("BalanceLocation")
        End Sub
        
    End Class
    
End Class

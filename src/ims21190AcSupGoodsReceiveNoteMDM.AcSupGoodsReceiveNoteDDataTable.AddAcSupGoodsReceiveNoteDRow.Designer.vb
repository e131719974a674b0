Option Strict Off
Option Explicit On

Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReceiveNoteDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupGoodsReceiveNoteDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupGoodsReceiveNoteDRow(ByVal row As AcSupGoodsReceiveNoteDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupGoodsReceiveNoteDRow( _
                    ByVal AcSupGoodsReceiveNoteDID As String,  _
                    ByVal AcSupGoodsReceiveNoteMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal ItemUnitPrice As Decimal,  _
                    ByVal ItemQuantity As Decimal,  _
                    ByVal ItemGrossTotal As Decimal,  _
                    ByVal ItemDiscountType As String,  _
                    ByVal ItemDiscountAmount As Decimal,  _
                    ByVal ItemTaxInput As String,  _
                    ByVal ItemTaxAmount As Decimal,  _
                    ByVal ItemTotalPrice As Decimal,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemLocalGrossTotal As Decimal,  _
                    ByVal ItemLocalDiscountAmount As Decimal,  _
                    ByVal ItemLocalTaxAmount As Decimal,  _
                    ByVal ItemLocalTotalPrice As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcTaxID As String,  _
                    ByVal ItemIsGSTInclusive As String,  _
                    ByVal ItemIsCapitalGoods As String,  _
                    ByVal ItemGSTPercent As Decimal,  _
                    ByVal ItemUnitPriceInput As Decimal,  _
                    ByVal ItemUnitPriceWithGST As Decimal,  _
                    ByVal ItemUnitPriceWithoutGST As Decimal,  _
                    ByVal ItemGrossTotalWithGST As Decimal,  _
                    ByVal ItemGrossTotalWithoutGST As Decimal,  _
                    ByVal ItemDiscountAmountWithGST As Decimal,  _
                    ByVal ItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemTotalPriceWithGST As Decimal,  _
                    ByVal ItemTotalPriceWithoutGST As Decimal,  _
                    ByVal ItemGSTAmount As Decimal,  _
                    ByVal ItemLocalGSTAmount As Decimal,  _
                    ByVal ItemLocalGrossTotalWithGST As Decimal,  _
                    ByVal ItemLocalGrossTotalWithoutGST As Decimal,  _
                    ByVal ItemLocalDiscountAmountWithGST As Decimal,  _
                    ByVal ItemLocalDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithoutGST As Decimal,  _
                    ByVal AccountNoItem As String,  _
                    ByVal AccountNoGST As String,  _
                    ByVal AccountDescItem As String,  _
                    ByVal AccountDescGST As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockDescription2 As String,  _
                    ByVal StockUOMRate As Decimal,  _
                    ByVal StockBarcode As String,  _
                    ByVal AcStockBrandID As String,  _
                    ByVal AcStockCategoryID As String,  _
                    ByVal AcStockGroupID As String,  _
                    ByVal AcStockColorID As String,  _
                    ByVal AcStockSizeID As String,  _
                    ByVal AcStockUDGroup1ID As String,  _
                    ByVal AcStockUDGroup2ID As String,  _
                    ByVal AcStockUDGroup3ID As String,  _
                    ByVal StockArticleNo As String,  _
                    ByVal StockISBN As String,  _
                    ByVal AcStockUOMIDBaseID As String,  _
                    ByVal AcStockUOMDesc As String,  _
                    ByVal AcStockUOMDescBase As String,  _
                    ByVal AcStockBrandDesc As String,  _
                    ByVal AcStockCategoryDesc As String,  _
                    ByVal AcStockGroupDesc As String,  _
                    ByVal AcStockColorDesc As String,  _
                    ByVal AcStockSizeDesc As String,  _
                    ByVal AcStockUDGroup1Desc As String,  _
                    ByVal AcStockUDGroup2Desc As String,  _
                    ByVal AcStockUDGroup3Desc As String,  _
                    ByVal SupplierSKU As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal TaxType As String,  _
                    ByVal AcStockTypeID As String,  _
                    ByVal StockWeight As Decimal,  _
                    ByVal StockVolume As Decimal,  _
                    ByVal ItemAdvanceCostAmount As Decimal,  _
                    ByVal ItemLocalAdvanceCostAmount As Decimal,  _
                    ByVal StockIsBatchControl As String,  _
                    ByVal OpticalLensType As String,  _
                    ByVal AcStockUOMID_Sell As String,  _
                    ByVal StockUOMRate_Sell As Decimal,  _
                    ByVal StockUOMRate_Cost_To_Sell As Decimal,  _
                    ByVal ItemQuantity_Cost As Decimal,  _
                    ByVal ItemQuantity_Sell As Decimal,  _
                    ByVal ItemUnitPrice_Sell As Decimal,  _
                    ByVal ItemGrossTotal_Cost As Decimal,  _
                    ByVal ItemGrossTotal_Sell As Decimal,  _
                    ByVal ItemTotalPriceWithoutGST_Cost As Decimal,  _
                    ByVal ItemTotalPriceWithoutGST_Sell As Decimal,  _
                    ByVal ItemGrossProfitAmount As Decimal,  _
                    ByVal ItemGrossProfitPercent As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_1Month As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_3Month As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_6Month As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_12Month As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_1Month_Avg As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_3Month_Avg As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_6Month_Avg As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_12Month_Avg As Decimal,  _
                    ByVal SubMatchIsActive As String,  _
                    ByVal SubMatchType As String,  _
                    ByVal SubMatchDocumentNo As String,  _
                    ByVal SubMatchItemNo As Integer) As AcSupGoodsReceiveNoteDRow
            Dim rowAcSupGoodsReceiveNoteDRow As AcSupGoodsReceiveNoteDRow = CType(Me.NewRow,AcSupGoodsReceiveNoteDRow)
            Dim columnValuesArray() As Object = New Object() {AcSupGoodsReceiveNoteDID, AcSupGoodsReceiveNoteMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTaxInput, ItemTaxAmount, ItemTotalPrice, ItemCurrencyRate, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTaxAmount, ItemLocalTotalPrice, ItemRemark1, ItemRemark2, ItemRemark3, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, SupplierSKU, AcLocationID, AcLocationDesc, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, StockIsSerialNumber, AcTariffID, TaxType, AcStockTypeID, StockWeight, StockVolume, ItemAdvanceCostAmount, ItemLocalAdvanceCostAmount, StockIsBatchControl, OpticalLensType, AcStockUOMID_Sell, StockUOMRate_Sell, StockUOMRate_Cost_To_Sell, ItemQuantity_Cost, ItemQuantity_Sell, ItemUnitPrice_Sell, ItemGrossTotal_Cost, ItemGrossTotal_Sell, ItemTotalPriceWithoutGST_Cost, ItemTotalPriceWithoutGST_Sell, ItemGrossProfitAmount, ItemGrossProfitPercent, ItemSalesTrend_Quantity_1Month, ItemSalesTrend_Quantity_3Month, ItemSalesTrend_Quantity_6Month, ItemSalesTrend_Quantity_12Month, ItemSalesTrend_Quantity_1Month_Avg, ItemSalesTrend_Quantity_3Month_Avg, ItemSalesTrend_Quantity_6Month_Avg, ItemSalesTrend_Quantity_12Month_Avg, SubMatchIsActive, SubMatchType, SubMatchDocumentNo, SubMatchItemNo}
            rowAcSupGoodsReceiveNoteDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupGoodsReceiveNoteDRow)
            Return rowAcSupGoodsReceiveNoteDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupGoodsReceiveNoteDID(ByVal AcSupGoodsReceiveNoteDID As String) As AcSupGoodsReceiveNoteDRow
            Return CType(Me.Rows.Find(New Object() {AcSupGoodsReceiveNoteDID}),AcSupGoodsReceiveNoteDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupGoodsReceiveNoteDDataTable = CType(MyBase.Clone,AcSupGoodsReceiveNoteDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupGoodsReceiveNoteDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupGoodsReceiveNoteDID = MyBase.Columns("AcSupGoodsReceiveNoteDID")
            Me.columnAcSupGoodsReceiveNoteMID = MyBase.Columns("AcSupGoodsReceiveNoteMID")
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
            Me.columnSupplierSKU = MyBase.Columns("SupplierSKU")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnAcStockTypeID = MyBase.Columns("AcStockTypeID")
            Me.columnStockWeight = MyBase.Columns("StockWeight")
            Me.columnStockVolume = MyBase.Columns("StockVolume")
            Me.columnItemAdvanceCostAmount = MyBase.Columns("ItemAdvanceCostAmount")
            Me.columnItemLocalAdvanceCostAmount = MyBase.Columns("ItemLocalAdvanceCostAmount")
            Me.columnStockIsBatchControl = MyBase.Columns("StockIsBatchControl")
            Me.columnOpticalLensType = MyBase.Columns("OpticalLensType")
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
            Me.columnSubMatchIsActive = MyBase.Columns("SubMatchIsActive")
            Me.columnSubMatchType = MyBase.Columns("SubMatchType")
            Me.columnSubMatchDocumentNo = MyBase.Columns("SubMatchDocumentNo")
            Me.columnSubMatchItemNo = MyBase.Columns("SubMatchItemNo")
        End Sub
        
    End Class
    
End Class

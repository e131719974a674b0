Partial Public Class ims25800AcApprovalSupPurchaseOrderCompanyMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderCompanyDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderCompanyDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcApprovalSupPurchaseOrderCompanyDRow(ByVal row As AcApprovalSupPurchaseOrderCompanyDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcApprovalSupPurchaseOrderCompanyDRow( _
                    ByVal AcApprovalSupPurchaseOrderCompanyDID As String,  _
                    ByVal AcApprovalSupPurchaseOrderCompanyMID As String,  _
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
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal SupplierSKU As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcLocationID As String,  _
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
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal RequestItemUnitPrice As Decimal,  _
                    ByVal RequestItemQuantity As Decimal,  _
                    ByVal RequestItemGrossTotal As Decimal,  _
                    ByVal RequestItemDiscountType As String,  _
                    ByVal RequestItemDiscountAmount As Decimal,  _
                    ByVal RequestItemTaxInput As String,  _
                    ByVal RequestItemTaxAmount As Decimal,  _
                    ByVal RequestItemTotalPrice As Decimal,  _
                    ByVal RequestItemLocalGrossTotal As Decimal,  _
                    ByVal RequestItemLocalDiscountAmount As Decimal,  _
                    ByVal RequestItemLocalTaxAmount As Decimal,  _
                    ByVal RequestItemLocalTotalPrice As Decimal,  _
                    ByVal RequestItemIsGSTInclusive As String,  _
                    ByVal RequestItemGSTPercent As Decimal,  _
                    ByVal RequestItemUnitPriceInput As Decimal,  _
                    ByVal RequestItemUnitPriceWithGST As Decimal,  _
                    ByVal RequestItemUnitPriceWithoutGST As Decimal,  _
                    ByVal RequestItemGrossTotalWithGST As Decimal,  _
                    ByVal RequestItemGrossTotalWithoutGST As Decimal,  _
                    ByVal RequestItemDiscountAmountWithGST As Decimal,  _
                    ByVal RequestItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal RequestItemTotalPriceWithGST As Decimal,  _
                    ByVal RequestItemTotalPriceWithoutGST As Decimal,  _
                    ByVal RequestItemGSTAmount As Decimal,  _
                    ByVal RequestItemLocalGSTAmount As Decimal,  _
                    ByVal RequestItemLocalGrossTotalWithGST As Decimal,  _
                    ByVal RequestItemLocalGrossTotalWithoutGST As Decimal,  _
                    ByVal RequestItemLocalDiscountAmountWithGST As Decimal,  _
                    ByVal RequestItemLocalDiscountAmountWithoutGST As Decimal,  _
                    ByVal RequestItemLocalTotalPriceWithGST As Decimal,  _
                    ByVal RequestItemLocalTotalPriceWithoutGST As Decimal,  _
                    ByVal ItemApprovalStatus As String,  _
                    ByVal ItemApprovalPerformedBy As String,  _
                    ByVal ItemApprovalPerformedDate As Date,  _
                    ByVal ItemApprovalRemark As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockDescription2 As String,  _
                    ByVal StockUOMRate As Decimal,  _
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
                    ByVal StockIsSerialNumber As String,  _
                    ByVal AccountDescItem As String,  _
                    ByVal AccountDescGST As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal TaxType As String,  _
                    ByVal SupplierSKURemark As String,  _
                    ByVal StockIsBatchControl As String,  _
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
                    ByVal SubsidiaryDatabaseName As String,  _
                    ByVal SubsidiaryCompanyID As String,  _
                    ByVal SubsidiaryLocationID As String,  _
                    ByVal DeliveryDate As Date,  _
                    ByVal PurchaseOrderExpiryDate As Date,  _
                    ByVal SubsidiaryLocationDesc As String,  _
                    ByVal SubsidiaryCompanyDesc As String,  _
                    ByVal AcSupPurchaseOrderMID As String) As AcApprovalSupPurchaseOrderCompanyDRow
            Dim rowAcApprovalSupPurchaseOrderCompanyDRow As AcApprovalSupPurchaseOrderCompanyDRow = CType(Me.NewRow,AcApprovalSupPurchaseOrderCompanyDRow)
            Dim columnValuesArray() As Object = New Object(156) {}
            columnValuesArray(0) = AcApprovalSupPurchaseOrderCompanyDID
            columnValuesArray(1) = AcApprovalSupPurchaseOrderCompanyMID
            columnValuesArray(2) = ItemNo
            columnValuesArray(3) = ItemDisplaySeq
            columnValuesArray(4) = AcCompanyID
            columnValuesArray(5) = AcStockID
            columnValuesArray(6) = AcStockUOMID
            columnValuesArray(7) = ItemUnitPrice
            columnValuesArray(8) = ItemQuantity
            columnValuesArray(9) = ItemGrossTotal
            columnValuesArray(10) = ItemDiscountType
            columnValuesArray(11) = ItemDiscountAmount
            columnValuesArray(12) = ItemTaxInput
            columnValuesArray(13) = ItemTaxAmount
            columnValuesArray(14) = ItemTotalPrice
            columnValuesArray(15) = ItemCurrencyRate
            columnValuesArray(16) = ItemLocalGrossTotal
            columnValuesArray(17) = ItemLocalDiscountAmount
            columnValuesArray(18) = ItemLocalTaxAmount
            columnValuesArray(19) = ItemLocalTotalPrice
            columnValuesArray(20) = ItemRemark1
            columnValuesArray(21) = ItemRemark2
            columnValuesArray(22) = MatchIsActive
            columnValuesArray(23) = MatchType
            columnValuesArray(24) = MatchDocumentNo
            columnValuesArray(25) = MatchItemNo
            columnValuesArray(26) = SupplierSKU
            columnValuesArray(27) = CreateBy
            columnValuesArray(28) = CreateDate
            columnValuesArray(29) = EditBy
            columnValuesArray(30) = EditDate
            columnValuesArray(31) = Stamp
            columnValuesArray(32) = AcLocationID
            columnValuesArray(33) = AcTaxID
            columnValuesArray(34) = ItemIsGSTInclusive
            columnValuesArray(35) = ItemIsCapitalGoods
            columnValuesArray(36) = ItemGSTPercent
            columnValuesArray(37) = ItemUnitPriceInput
            columnValuesArray(38) = ItemUnitPriceWithGST
            columnValuesArray(39) = ItemUnitPriceWithoutGST
            columnValuesArray(40) = ItemGrossTotalWithGST
            columnValuesArray(41) = ItemGrossTotalWithoutGST
            columnValuesArray(42) = ItemDiscountAmountWithGST
            columnValuesArray(43) = ItemDiscountAmountWithoutGST
            columnValuesArray(44) = ItemTotalPriceWithGST
            columnValuesArray(45) = ItemTotalPriceWithoutGST
            columnValuesArray(46) = ItemGSTAmount
            columnValuesArray(47) = ItemLocalGSTAmount
            columnValuesArray(48) = ItemLocalGrossTotalWithGST
            columnValuesArray(49) = ItemLocalGrossTotalWithoutGST
            columnValuesArray(50) = ItemLocalDiscountAmountWithGST
            columnValuesArray(51) = ItemLocalDiscountAmountWithoutGST
            columnValuesArray(52) = ItemLocalTotalPriceWithGST
            columnValuesArray(53) = ItemLocalTotalPriceWithoutGST
            columnValuesArray(54) = AccountNoItem
            columnValuesArray(55) = AccountNoGST
            columnValuesArray(56) = AcAccountDepartmentID
            columnValuesArray(57) = AcAccountJobID
            columnValuesArray(58) = AcTariffID
            columnValuesArray(59) = StockBarcode
            columnValuesArray(60) = ItemRemark3
            columnValuesArray(61) = RequestItemUnitPrice
            columnValuesArray(62) = RequestItemQuantity
            columnValuesArray(63) = RequestItemGrossTotal
            columnValuesArray(64) = RequestItemDiscountType
            columnValuesArray(65) = RequestItemDiscountAmount
            columnValuesArray(66) = RequestItemTaxInput
            columnValuesArray(67) = RequestItemTaxAmount
            columnValuesArray(68) = RequestItemTotalPrice
            columnValuesArray(69) = RequestItemLocalGrossTotal
            columnValuesArray(70) = RequestItemLocalDiscountAmount
            columnValuesArray(71) = RequestItemLocalTaxAmount
            columnValuesArray(72) = RequestItemLocalTotalPrice
            columnValuesArray(73) = RequestItemIsGSTInclusive
            columnValuesArray(74) = RequestItemGSTPercent
            columnValuesArray(75) = RequestItemUnitPriceInput
            columnValuesArray(76) = RequestItemUnitPriceWithGST
            columnValuesArray(77) = RequestItemUnitPriceWithoutGST
            columnValuesArray(78) = RequestItemGrossTotalWithGST
            columnValuesArray(79) = RequestItemGrossTotalWithoutGST
            columnValuesArray(80) = RequestItemDiscountAmountWithGST
            columnValuesArray(81) = RequestItemDiscountAmountWithoutGST
            columnValuesArray(82) = RequestItemTotalPriceWithGST
            columnValuesArray(83) = RequestItemTotalPriceWithoutGST
            columnValuesArray(84) = RequestItemGSTAmount
            columnValuesArray(85) = RequestItemLocalGSTAmount
            columnValuesArray(86) = RequestItemLocalGrossTotalWithGST
            columnValuesArray(87) = RequestItemLocalGrossTotalWithoutGST
            columnValuesArray(88) = RequestItemLocalDiscountAmountWithGST
            columnValuesArray(89) = RequestItemLocalDiscountAmountWithoutGST
            columnValuesArray(90) = RequestItemLocalTotalPriceWithGST
            columnValuesArray(91) = RequestItemLocalTotalPriceWithoutGST
            columnValuesArray(92) = ItemApprovalStatus
            columnValuesArray(93) = ItemApprovalPerformedBy
            columnValuesArray(94) = ItemApprovalPerformedDate
            columnValuesArray(95) = ItemApprovalRemark
            columnValuesArray(96) = StockDescription1
            columnValuesArray(97) = StockDescription2
            columnValuesArray(98) = StockUOMRate
            columnValuesArray(99) = AcStockBrandID
            columnValuesArray(100) = AcStockCategoryID
            columnValuesArray(101) = AcStockGroupID
            columnValuesArray(102) = AcStockColorID
            columnValuesArray(103) = AcStockSizeID
            columnValuesArray(104) = AcStockUDGroup1ID
            columnValuesArray(105) = AcStockUDGroup2ID
            columnValuesArray(106) = AcStockUDGroup3ID
            columnValuesArray(107) = StockArticleNo
            columnValuesArray(108) = StockISBN
            columnValuesArray(109) = AcStockUOMIDBaseID
            columnValuesArray(110) = AcStockUOMDesc
            columnValuesArray(111) = AcStockUOMDescBase
            columnValuesArray(112) = AcStockBrandDesc
            columnValuesArray(113) = AcStockCategoryDesc
            columnValuesArray(114) = AcStockGroupDesc
            columnValuesArray(115) = AcStockColorDesc
            columnValuesArray(116) = AcStockSizeDesc
            columnValuesArray(117) = AcStockUDGroup1Desc
            columnValuesArray(118) = AcStockUDGroup2Desc
            columnValuesArray(119) = AcStockUDGroup3Desc
            columnValuesArray(120) = StockIsSerialNumber
            columnValuesArray(121) = AccountDescItem
            columnValuesArray(122) = AccountDescGST
            columnValuesArray(123) = AcLocationDesc
            columnValuesArray(124) = AcAccountJobDesc
            columnValuesArray(125) = AcAccountDepartmentDesc
            columnValuesArray(126) = TaxType
            columnValuesArray(127) = SupplierSKURemark
            columnValuesArray(128) = StockIsBatchControl
            columnValuesArray(129) = AcStockUOMID_Sell
            columnValuesArray(130) = StockUOMRate_Sell
            columnValuesArray(131) = StockUOMRate_Cost_To_Sell
            columnValuesArray(132) = ItemQuantity_Cost
            columnValuesArray(133) = ItemQuantity_Sell
            columnValuesArray(134) = ItemUnitPrice_Sell
            columnValuesArray(135) = ItemGrossTotal_Cost
            columnValuesArray(136) = ItemGrossTotal_Sell
            columnValuesArray(137) = ItemTotalPriceWithoutGST_Cost
            columnValuesArray(138) = ItemTotalPriceWithoutGST_Sell
            columnValuesArray(139) = ItemGrossProfitAmount
            columnValuesArray(140) = ItemGrossProfitPercent
            columnValuesArray(141) = ItemSalesTrend_Quantity_1Month
            columnValuesArray(142) = ItemSalesTrend_Quantity_3Month
            columnValuesArray(143) = ItemSalesTrend_Quantity_6Month
            columnValuesArray(144) = ItemSalesTrend_Quantity_12Month
            columnValuesArray(145) = ItemSalesTrend_Quantity_1Month_Avg
            columnValuesArray(146) = ItemSalesTrend_Quantity_3Month_Avg
            columnValuesArray(147) = ItemSalesTrend_Quantity_6Month_Avg
            columnValuesArray(148) = ItemSalesTrend_Quantity_12Month_Avg
            columnValuesArray(149) = SubsidiaryDatabaseName
            columnValuesArray(150) = SubsidiaryCompanyID
            columnValuesArray(151) = SubsidiaryLocationID
            columnValuesArray(152) = DeliveryDate
            columnValuesArray(153) = PurchaseOrderExpiryDate
            columnValuesArray(154) = SubsidiaryLocationDesc
            columnValuesArray(155) = SubsidiaryCompanyDesc
            columnValuesArray(156) = AcSupPurchaseOrderMID
            rowAcApprovalSupPurchaseOrderCompanyDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcApprovalSupPurchaseOrderCompanyDRow)
            Return rowAcApprovalSupPurchaseOrderCompanyDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcApprovalSupPurchaseOrderCompanyDID(ByVal AcApprovalSupPurchaseOrderCompanyDID As String) As AcApprovalSupPurchaseOrderCompanyDRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalSupPurchaseOrderCompanyDID}),AcApprovalSupPurchaseOrderCompanyDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalSupPurchaseOrderCompanyDDataTable = CType(MyBase.Clone,AcApprovalSupPurchaseOrderCompanyDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalSupPurchaseOrderCompanyDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcApprovalSupPurchaseOrderCompanyDID = MyBase.Columns("AcApprovalSupPurchaseOrderCompanyDID")
            Me.columnAcApprovalSupPurchaseOrderCompanyMID = MyBase.Columns("AcApprovalSupPurchaseOrderCompanyMID")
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
            Me.columnSubsidiaryDatabaseName = MyBase.Columns("SubsidiaryDatabaseName")
            Me.columnSubsidiaryCompanyID = MyBase.Columns("SubsidiaryCompanyID")
            Me.columnSubsidiaryLocationID = MyBase.Columns("SubsidiaryLocationID")
            Me.columnDeliveryDate = MyBase.Columns("DeliveryDate")
            Me.columnPurchaseOrderExpiryDate = MyBase.Columns("PurchaseOrderExpiryDate")
            Me.columnSubsidiaryLocationDesc = MyBase.Columns("SubsidiaryLocationDesc")
            Me.columnSubsidiaryCompanyDesc = MyBase.Columns("SubsidiaryCompanyDesc")
            Me.columnAcSupPurchaseOrderMID = MyBase.Columns("AcSupPurchaseOrderMID")
        End Sub
        
    End Class
    
End Class

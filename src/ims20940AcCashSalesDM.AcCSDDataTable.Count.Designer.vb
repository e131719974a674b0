Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCSDRow
            Get
                Return CType(Me.Rows(index),AcCSDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCSDRow(ByVal row As AcCSDRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCSDRow( _
                    ByVal DocumentNo As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal RecNo As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal ItemNotes As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal ItemCost As Decimal,  _
                    ByVal ItemQuantity As Decimal,  _
                    ByVal ItemPrice As Decimal,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemDiscount1Amount As Decimal,  _
                    ByVal ItemDiscount2Amount As Decimal,  _
                    ByVal ItemDiscount3Amount As Decimal,  _
                    ByVal ItemDiscount1Percent As Decimal,  _
                    ByVal ItemDiscount2Percent As Decimal,  _
                    ByVal ItemDiscount3Percent As Decimal,  _
                    ByVal ItemTotal As Decimal,  _
                    ByVal ItemPromotionPrice As Decimal,  _
                    ByVal AcSalesmanID As String,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal DiscountReason As String,  _
                    ByVal VoidReason As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsTradeIn As String,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal AcDiscountDesc As String,  _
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
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcTaxID As String,  _
                    ByVal ItemIsGSTExclusive As String,  _
                    ByVal ItemIsGSTInclusive As String,  _
                    ByVal ItemIsCapitalGoods As String,  _
                    ByVal ItemGSTPercent As Decimal,  _
                    ByVal ItemPriceInput As Decimal,  _
                    ByVal ItemPriceWithGST As Decimal,  _
                    ByVal ItemPriceWithoutGST As Decimal,  _
                    ByVal ItemDiscountType As String,  _
                    ByVal ItemDiscountAmount As Decimal,  _
                    ByVal ItemDiscountAmountWithGST As Decimal,  _
                    ByVal ItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemTotalWithGST As Decimal,  _
                    ByVal ItemTotalWithoutGST As Decimal,  _
                    ByVal ItemGSTAmount As Decimal,  _
                    ByVal ItemLocalGSTAmount As Decimal,  _
                    ByVal AccountNoItem As String,  _
                    ByVal AccountNoGST As String,  _
                    ByVal AccountDescItem As String,  _
                    ByVal AccountDescGST As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcDocumentChannelID As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal AcSalesmanID02 As String,  _
                    ByVal SalesmanCommissionAmount As Decimal,  _
                    ByVal SalesmanCommissionAmount02 As Decimal,  _
                    ByVal AcSalesmanName As String,  _
                    ByVal AcSalesmanName02 As String,  _
                    ByVal TaxType As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal AcEInvoiceItemClassificationID As String,  _
                    ByVal EInvoiceItemDescription As String,  _
                    ByVal EInvoiceItemUnitPrice As Decimal,  _
                    ByVal AcEInvoiceItemTaxTypeID As String,  _
                    ByVal EInvoiceItemTaxRate As Decimal,  _
                    ByVal EInvoiceItemTaxAmount As Decimal,  _
                    ByVal EInvoiceItemTaxExemptionDetails As String,  _
                    ByVal EInvoiceItemAmountExemptedFromTax As Decimal,  _
                    ByVal EInvoiceItemSubTotal As Decimal,  _
                    ByVal EInvoiceItemTotalExcludingTax As Decimal,  _
                    ByVal EInvoiceItemQuantity As Decimal,  _
                    ByVal EInvoiceItemMeasurement As String,  _
                    ByVal EInvoiceItemDiscountRate As Decimal,  _
                    ByVal EInvoiceItemDiscountAmount As Decimal,  _
                    ByVal EInvoiceItemFeeChargeRate As Decimal,  _
                    ByVal EInvoiceItemFeeChargeAmount As Decimal,  _
                    ByVal EInvoiceItemProductTariffCode As String,  _
                    ByVal AcEInvoiceItemOriginCountryID As String,  _
                    ByVal AcEInvoiceItemClassificationDesc As String,  _
                    ByVal AcEInvoiceItemTaxTypeDesc As String,  _
                    ByVal AcINCardPointExemptID As String,  _
                    ByVal AcWSMechanicID As String,  _
                    ByVal MechanicCommissionAmount As Decimal,  _
                    ByVal AcWSMechanicID2 As String,  _
                    ByVal MechanicCommissionAmount2 As Decimal,  _
                    ByVal PackageID As String,  _
                    ByVal PackageSeq As Integer,  _
                    ByVal AcWSMechanicName1 As String,  _
                    ByVal AcWSMechanicName2 As String,  _
                    ByVal StockIsBatchControl As String,  _
                    ByVal StockIsAutoBOM As String,  _
                    ByVal OpticalLensType As String,  _
                    ByVal AcEInvoiceItemUnitTypeDesc As String,  _
                    ByVal OrderType As String,  _
                    ByVal ItemRemarkDate1 As Date,  _
                    ByVal ItemRemarkDate2 As Date,  _
                    ByVal RefundReason As String,  _
                    ByVal RefundReasonRemark As String,  _
                    ByVal RefundApprovedBy As String,  _
                    ByVal LocationStockRemark As String,  _
                    ByVal StockExtraRemark1 As String,  _
                    ByVal StockExtraRemark2 As String,  _
                    ByVal StockExtraRemark3 As String,  _
                    ByVal StockExtraRemark4 As String) As AcCSDRow
            Dim rowAcCSDRow As AcCSDRow = CType(Me.NewRow,AcCSDRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, ItemNo, RecNo, AcCompanyID, AcStockID, AcStockUOMID, StockBarcode, ItemNotes, ItemRemark3, ItemCost, ItemQuantity, ItemPrice, ItemAmount, ItemDiscount1Amount, ItemDiscount2Amount, ItemDiscount3Amount, ItemDiscount1Percent, ItemDiscount2Percent, ItemDiscount3Percent, ItemTotal, ItemPromotionPrice, AcSalesmanID, AcDiscountCode, DiscountReason, VoidReason, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsTradeIn, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, AcDiscountDesc, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, ItemDisplaySeq, AcTaxID, ItemIsGSTExclusive, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemPriceInput, ItemPriceWithGST, ItemPriceWithoutGST, ItemDiscountType, ItemDiscountAmount, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalWithGST, ItemTotalWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcDocumentChannelID, StockIsSerialNumber, AcSalesmanID02, SalesmanCommissionAmount, SalesmanCommissionAmount02, AcSalesmanName, AcSalesmanName02, TaxType, AcTariffID, AcEInvoiceItemClassificationID, EInvoiceItemDescription, EInvoiceItemUnitPrice, AcEInvoiceItemTaxTypeID, EInvoiceItemTaxRate, EInvoiceItemTaxAmount, EInvoiceItemTaxExemptionDetails, EInvoiceItemAmountExemptedFromTax, EInvoiceItemSubTotal, EInvoiceItemTotalExcludingTax, EInvoiceItemQuantity, EInvoiceItemMeasurement, EInvoiceItemDiscountRate, EInvoiceItemDiscountAmount, EInvoiceItemFeeChargeRate, EInvoiceItemFeeChargeAmount, EInvoiceItemProductTariffCode, AcEInvoiceItemOriginCountryID, AcEInvoiceItemClassificationDesc, AcEInvoiceItemTaxTypeDesc, AcINCardPointExemptID, AcWSMechanicID, MechanicCommissionAmount, AcWSMechanicID2, MechanicCommissionAmount2, PackageID, PackageSeq, AcWSMechanicName1, AcWSMechanicName2, StockIsBatchControl, StockIsAutoBOM, OpticalLensType, AcEInvoiceItemUnitTypeDesc, OrderType, ItemRemarkDate1, ItemRemarkDate2, RefundReason, RefundReasonRemark, RefundApprovedBy, LocationStockRemark, StockExtraRemark1, StockExtraRemark2, StockExtraRemark3, StockExtraRemark4}
            rowAcCSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSDRow)
            Return rowAcCSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNoItemNo(ByVal DocumentNo As String, ByVal ItemNo As Integer) As AcCSDRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo, ItemNo}),AcCSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSDDataTable = CType(MyBase.Clone,AcCSDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnRecNo = MyBase.Columns("RecNo")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnItemNotes = MyBase.Columns("ItemNotes")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnItemCost = MyBase.Columns("ItemCost")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnItemPrice = MyBase.Columns("ItemPrice")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemDiscount1Amount = MyBase.Columns("ItemDiscount1Amount")
            Me.columnItemDiscount2Amount = MyBase.Columns("ItemDiscount2Amount")
            Me.columnItemDiscount3Amount = MyBase.Columns("ItemDiscount3Amount")
            Me.columnItemDiscount1Percent = MyBase.Columns("ItemDiscount1Percent")
            Me.columnItemDiscount2Percent = MyBase.Columns("ItemDiscount2Percent")
            Me.columnItemDiscount3Percent = MyBase.Columns("ItemDiscount3Percent")
            Me.columnItemTotal = MyBase.Columns("ItemTotal")
            Me.columnItemPromotionPrice = MyBase.Columns("ItemPromotionPrice")
            Me.columnAcSalesmanID = MyBase.Columns("AcSalesmanID")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnDiscountReason = MyBase.Columns("DiscountReason")
            Me.columnVoidReason = MyBase.Columns("VoidReason")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsTradeIn = MyBase.Columns("IsTradeIn")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnAcDiscountDesc = MyBase.Columns("AcDiscountDesc")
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
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnItemIsGSTExclusive = MyBase.Columns("ItemIsGSTExclusive")
            Me.columnItemIsGSTInclusive = MyBase.Columns("ItemIsGSTInclusive")
            Me.columnItemIsCapitalGoods = MyBase.Columns("ItemIsCapitalGoods")
            Me.columnItemGSTPercent = MyBase.Columns("ItemGSTPercent")
            Me.columnItemPriceInput = MyBase.Columns("ItemPriceInput")
            Me.columnItemPriceWithGST = MyBase.Columns("ItemPriceWithGST")
            Me.columnItemPriceWithoutGST = MyBase.Columns("ItemPriceWithoutGST")
            Me.columnItemDiscountType = MyBase.Columns("ItemDiscountType")
            Me.columnItemDiscountAmount = MyBase.Columns("ItemDiscountAmount")
            Me.columnItemDiscountAmountWithGST = MyBase.Columns("ItemDiscountAmountWithGST")
            Me.columnItemDiscountAmountWithoutGST = MyBase.Columns("ItemDiscountAmountWithoutGST")
            Me.columnItemTotalWithGST = MyBase.Columns("ItemTotalWithGST")
            Me.columnItemTotalWithoutGST = MyBase.Columns("ItemTotalWithoutGST")
            Me.columnItemGSTAmount = MyBase.Columns("ItemGSTAmount")
            Me.columnItemLocalGSTAmount = MyBase.Columns("ItemLocalGSTAmount")
            Me.columnAccountNoItem = MyBase.Columns("AccountNoItem")
            Me.columnAccountNoGST = MyBase.Columns("AccountNoGST")
            Me.columnAccountDescItem = MyBase.Columns("AccountDescItem")
            Me.columnAccountDescGST = MyBase.Columns("AccountDescGST")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcDocumentChannelID = MyBase.Columns("AcDocumentChannelID")
            Me.columnStockIsSerialNumber = MyBase.Columns("StockIsSerialNumber")
            Me.columnAcSalesmanID02 = MyBase.Columns("AcSalesmanID02")
            Me.columnSalesmanCommissionAmount = MyBase.Columns("SalesmanCommissionAmount")
            Me.columnSalesmanCommissionAmount02 = MyBase.Columns("SalesmanCommissionAmount02")
            Me.columnAcSalesmanName = MyBase.Columns("AcSalesmanName")
            Me.columnAcSalesmanName02 = MyBase.Columns("AcSalesmanName02")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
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
            Me.columnAcWSMechanicID = MyBase.Columns("AcWSMechanicID")
            Me.columnMechanicCommissionAmount = MyBase.Columns("MechanicCommissionAmount")
            Me.columnAcWSMechanicID2 = MyBase.Columns("AcWSMechanicID2")
            Me.columnMechanicCommissionAmount2 = MyBase.Columns("MechanicCommissionAmount2")
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnPackageSeq = MyBase.Columns("PackageSeq")
            Me.columnAcWSMechanicName1 = MyBase.Columns("AcWSMechanicName1")
            Me.columnAcWSMechanicName2 = MyBase.Columns("AcWSMechanicName2")
            Me.columnStockIsBatchControl = MyBase.Columns("StockIsBatchControl")
            Me.columnStockIsAutoBOM = MyBase.Columns("StockIsAutoBOM")
            Me.columnOpticalLensType = MyBase.Columns("OpticalLensType")
            Me.columnAcEInvoiceItemUnitTypeDesc = MyBase.Columns("AcEInvoiceItemUnitTypeDesc")
            Me.columnOrderType = MyBase.Columns("OrderType")
            Me.columnItemRemarkDate1 = MyBase.Columns("ItemRemarkDate1")
            Me.columnItemRemarkDate2 = MyBase.Columns("ItemRemarkDate2")
            Me.columnRefundReason = MyBase.Columns("RefundReason")
            Me.columnRefundReasonRemark = MyBase.Columns("RefundReasonRemark")
            Me.columnRefundApprovedBy = MyBase.Columns("RefundApprovedBy")
            Me.columnLocationStockRemark = MyBase.Columns("LocationStockRemark")
            Me.columnStockExtraRemark1 = MyBase.Columns("StockExtraRemark1")
            Me.columnStockExtraRemark2 = MyBase.Columns("StockExtraRemark2")
            Me.columnStockExtraRemark3 = MyBase.Columns("StockExtraRemark3")
            Me.columnStockExtraRemark4 = MyBase.Columns("StockExtraRemark4")
        End Sub
        
    End Class
    
End Class

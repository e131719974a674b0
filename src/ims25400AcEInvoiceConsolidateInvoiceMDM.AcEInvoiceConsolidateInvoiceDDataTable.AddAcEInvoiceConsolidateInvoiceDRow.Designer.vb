Option Strict Off
Option Explicit On

Partial Public Class ims25400AcEInvoiceConsolidateInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateInvoiceDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceConsolidateInvoiceDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceConsolidateInvoiceDRow( _
                    AcEInvoiceConsolidateInvoiceDID As String,  _
                    AcEInvoiceConsolidateInvoiceMID As String,  _
                    ItemNo As Integer,  _
                    ItemDisplaySeq As Decimal,  _
                    AcCompanyID As String,  _
                    AcStockID As String,  _
                    AcStockUOMID As String,  _
                    ItemUnitPrice As Decimal,  _
                    ItemQuantity As Decimal,  _
                    ItemGrossTotal As Decimal,  _
                    ItemDiscountType As String,  _
                    ItemDiscountAmount As Decimal,  _
                    ItemTotalPrice As Decimal,  _
                    ItemCurrencyRate As Decimal,  _
                    ItemLocalGrossTotal As Decimal,  _
                    ItemLocalDiscountAmount As Decimal,  _
                    ItemLocalTotalPrice As Decimal,  _
                    ItemRemark1 As String,  _
                    ItemRemark2 As String,  _
                    ItemRemark3 As String,  _
                    MatchIsActive As String,  _
                    MatchType As String,  _
                    MatchDocumentNo As String,  _
                    MatchItemNo As Integer,  _
                    CreateBy As String,  _
                    CreateDate As Date,  _
                    EditBy As String,  _
                    EditDate As Date,  _
                    Stamp As Integer,  _
                    AcTaxID As String,  _
                    ItemIsGSTInclusive As String,  _
                    ItemIsCapitalGoods As String,  _
                    ItemGSTPercent As Decimal,  _
                    ItemUnitPriceInput As Decimal,  _
                    ItemUnitPriceWithGST As Decimal,  _
                    ItemUnitPriceWithoutGST As Decimal,  _
                    ItemGrossTotalWithGST As Decimal,  _
                    ItemGrossTotalWithoutGST As Decimal,  _
                    ItemDiscountAmountWithGST As Decimal,  _
                    ItemDiscountAmountWithoutGST As Decimal,  _
                    ItemTotalPriceWithGST As Decimal,  _
                    ItemTotalPriceWithoutGST As Decimal,  _
                    ItemGSTAmount As Decimal,  _
                    ItemLocalGSTAmount As Decimal,  _
                    ItemLocalGrossTotalWithGST As Decimal,  _
                    ItemLocalGrossTotalWithoutGST As Decimal,  _
                    ItemLocalDiscountAmountWithGST As Decimal,  _
                    ItemLocalDiscountAmountWithoutGST As Decimal,  _
                    ItemLocalTotalPriceWithGST As Decimal,  _
                    ItemLocalTotalPriceWithoutGST As Decimal,  _
                    AccountNoItem As String,  _
                    AccountNoGST As String,  _
                    AccountDescItem As String,  _
                    AccountDescGST As String,  _
                    StockDescription1 As String,  _
                    StockDescription2 As String,  _
                    StockUOMRate As Decimal,  _
                    StockBarcode As String,  _
                    AcStockBrandID As String,  _
                    AcStockCategoryID As String,  _
                    AcStockGroupID As String,  _
                    AcStockColorID As String,  _
                    AcStockSizeID As String,  _
                    AcStockUDGroup1ID As String,  _
                    AcStockUDGroup2ID As String,  _
                    AcStockUDGroup3ID As String,  _
                    StockArticleNo As String,  _
                    StockISBN As String,  _
                    AcStockUOMIDBaseID As String,  _
                    AcStockUOMDesc As String,  _
                    AcStockUOMDescBase As String,  _
                    AcStockBrandDesc As String,  _
                    AcStockCategoryDesc As String,  _
                    AcStockGroupDesc As String,  _
                    AcStockColorDesc As String,  _
                    AcStockSizeDesc As String,  _
                    AcStockUDGroup1Desc As String,  _
                    AcStockUDGroup2Desc As String,  _
                    AcStockUDGroup3Desc As String,  _
                    AcAccountJobID As String,  _
                    AcAccountDepartmentID As String,  _
                    AcAccountJobDesc As String,  _
                    AcAccountDepartmentDesc As String,  _
                    StockIsSerialNumber As String,  _
                    AcDocumentChannelID As String,  _
                    AcDocumentMarketplaceChannelName As String,  _
                    AcDocumentMarketPlaceOrderID As String,  _
                    AcDocumentChannelStoreID As String,  _
                    AcDocumentChannelOrderID As String,  _
                    AcDocumentChannelOrderItemID As String,  _
                    AcSalesmanID As String,  _
                    AcSalesmanID02 As String,  _
                    SalesmanCommissionAmount As Decimal,  _
                    SalesmanCommissionAmount02 As Decimal,  _
                    AcSalesmanName As String,  _
                    AcSalesmanName02 As String,  _
                    TaxType As String,  _
                    AcTariffID As String,
                    StockDimensionHeight As Decimal,
                    StockDimensionWidth As Decimal,
                    StockDimensionLength As Decimal,
                    StockWeight As Decimal,
                    AcStockUOMIDDimension As String,
                    AcStockUOMIDWeight As String,
                    StockExtraRemark1 As String,
                    StockExtraRemark2 As String,
                    StockExtraRemark3 As String,
                    StockExtraRemark4 As String,
                    AcEInvoiceItemClassificationID As String,
                    EInvoiceItemDescription As String,
                    EInvoiceItemUnitPrice As Decimal,
                    AcEInvoiceItemTaxTypeID As String,
                    EInvoiceItemTaxRate As Decimal,
                    EInvoiceItemTaxAmount As Decimal,
                    EInvoiceItemTaxExemptionDetails As String,
                    EInvoiceItemAmountExemptedFromTax As Decimal,
                    EInvoiceItemSubTotal As Decimal,
                    EInvoiceItemTotalExcludingTax As Decimal,
                    EInvoiceItemQuantity As Decimal,
                    EInvoiceItemMeasurement As String,
                    EInvoiceItemDiscountRate As Decimal,
                    EInvoiceItemDiscountAmount As Decimal,
                    EInvoiceItemFeeChargeRate As Decimal,
                    EInvoiceItemFeeChargeAmount As Decimal,
                    EInvoiceItemProductTariffCode As String,
                    AcEInvoiceItemOriginCountryID As String,
                    AcEInvoiceItemClassificationDesc As String,
                    AcEInvoiceItemTaxTypeDesc As String,
                    AcINCardPointExemptID As String
                            ) As AcEInvoiceConsolidateInvoiceDRow
            Dim rowAcEInvoiceConsolidateInvoiceDRow As AcEInvoiceConsolidateInvoiceDRow = CType(Me.NewRow,AcEInvoiceConsolidateInvoiceDRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceConsolidateInvoiceDID, AcEInvoiceConsolidateInvoiceMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTotalPrice, ItemCurrencyRate, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTotalPrice, ItemRemark1, ItemRemark2, ItemRemark3, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, StockIsSerialNumber, AcDocumentChannelID, AcDocumentMarketplaceChannelName, AcDocumentMarketPlaceOrderID, AcDocumentChannelStoreID, AcDocumentChannelOrderID, AcDocumentChannelOrderItemID, AcSalesmanID, AcSalesmanID02, SalesmanCommissionAmount, SalesmanCommissionAmount02, AcSalesmanName, AcSalesmanName02, TaxType, AcTariffID,
                StockDimensionHeight,
                StockDimensionWidth,
                StockDimensionLength,
                StockWeight,
                AcStockUOMIDDimension,
                AcStockUOMIDWeight,
                StockExtraRemark1,
                StockExtraRemark2,
                StockExtraRemark3,
                StockExtraRemark4,
                AcEInvoiceItemClassificationID,
                EInvoiceItemDescription,
                EInvoiceItemUnitPrice,
                AcEInvoiceItemTaxTypeID,
                EInvoiceItemTaxRate,
                EInvoiceItemTaxAmount,
                EInvoiceItemTaxExemptionDetails,
                EInvoiceItemAmountExemptedFromTax,
                EInvoiceItemSubTotal,
                EInvoiceItemTotalExcludingTax,
                EInvoiceItemQuantity,
                EInvoiceItemMeasurement,
                EInvoiceItemDiscountRate,
                EInvoiceItemDiscountAmount,
                EInvoiceItemFeeChargeRate,
                EInvoiceItemFeeChargeAmount,
                EInvoiceItemProductTariffCode,
                AcEInvoiceItemOriginCountryID,
                AcEInvoiceItemClassificationDesc,
                AcEInvoiceItemTaxTypeDesc,
                AcINCardPointExemptID
                }
            rowAcEInvoiceConsolidateInvoiceDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcEInvoiceConsolidateInvoiceDRow)
            Return rowAcEInvoiceConsolidateInvoiceDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceConsolidateInvoiceDID(AcEInvoiceConsolidateInvoiceDID As String) As AcEInvoiceConsolidateInvoiceDRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceConsolidateInvoiceDID}),AcEInvoiceConsolidateInvoiceDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceConsolidateInvoiceDDataTable = CType(MyBase.Clone,AcEInvoiceConsolidateInvoiceDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceConsolidateInvoiceDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceConsolidateInvoiceDID = MyBase.Columns("AcEInvoiceConsolidateInvoiceDID")
            Me.columnAcEInvoiceConsolidateInvoiceMID = MyBase.Columns("AcEInvoiceConsolidateInvoiceMID")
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
        End Sub
        
    End Class
    
End Class

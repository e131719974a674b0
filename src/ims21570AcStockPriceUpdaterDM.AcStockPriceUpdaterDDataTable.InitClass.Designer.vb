Option Strict Off
Option Explicit On

Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockPriceUpdaterDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceUpdaterDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockPriceUpdaterDID = New Global.System.Data.DataColumn("AcStockPriceUpdaterDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceUpdaterDID)
            Me.columnAcStockPriceUpdaterMID = New Global.System.Data.DataColumn("AcStockPriceUpdaterMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceUpdaterMID)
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
            Me.columnOldStockPrice1 = New Global.System.Data.DataColumn("OldStockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice1)
            Me.columnOldStockPrice2 = New Global.System.Data.DataColumn("OldStockPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice2)
            Me.columnOldStockPrice3 = New Global.System.Data.DataColumn("OldStockPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice3)
            Me.columnOldStockPrice4 = New Global.System.Data.DataColumn("OldStockPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice4)
            Me.columnOldStockPrice5 = New Global.System.Data.DataColumn("OldStockPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice5)
            Me.columnNewStockPrice1 = New Global.System.Data.DataColumn("NewStockPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice1)
            Me.columnNewStockPrice2 = New Global.System.Data.DataColumn("NewStockPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice2)
            Me.columnNewStockPrice3 = New Global.System.Data.DataColumn("NewStockPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice3)
            Me.columnNewStockPrice4 = New Global.System.Data.DataColumn("NewStockPrice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice4)
            Me.columnNewStockPrice5 = New Global.System.Data.DataColumn("NewStockPrice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice5)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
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
            Me.columnOldStockIsGSTInclusive = New Global.System.Data.DataColumn("OldStockIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockIsGSTInclusive)
            Me.columnOldStockPrice2IsGSTInclusive = New Global.System.Data.DataColumn("OldStockPrice2IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice2IsGSTInclusive)
            Me.columnOldStockPrice3IsGSTInclusive = New Global.System.Data.DataColumn("OldStockPrice3IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice3IsGSTInclusive)
            Me.columnOldStockPrice4IsGSTInclusive = New Global.System.Data.DataColumn("OldStockPrice4IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice4IsGSTInclusive)
            Me.columnOldStockPrice5IsGSTInclusive = New Global.System.Data.DataColumn("OldStockPrice5IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldStockPrice5IsGSTInclusive)
            Me.columnNewStockIsGSTInclusive = New Global.System.Data.DataColumn("NewStockIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockIsGSTInclusive)
            Me.columnNewStockPrice2IsGSTInclusive = New Global.System.Data.DataColumn("NewStockPrice2IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice2IsGSTInclusive)
            Me.columnNewStockPrice3IsGSTInclusive = New Global.System.Data.DataColumn("NewStockPrice3IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice3IsGSTInclusive)
            Me.columnNewStockPrice4IsGSTInclusive = New Global.System.Data.DataColumn("NewStockPrice4IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice4IsGSTInclusive)
            Me.columnNewStockPrice5IsGSTInclusive = New Global.System.Data.DataColumn("NewStockPrice5IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockPrice5IsGSTInclusive)
            Me.columnOldTaxIDSupply = New Global.System.Data.DataColumn("OldTaxIDSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldTaxIDSupply)
            Me.columnOldTaxIDPurchase = New Global.System.Data.DataColumn("OldTaxIDPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldTaxIDPurchase)
            Me.columnNewTaxIDSupply = New Global.System.Data.DataColumn("NewTaxIDSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewTaxIDSupply)
            Me.columnNewTaxIDPurchase = New Global.System.Data.DataColumn("NewTaxIDPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewTaxIDPurchase)
            Me.columnOldTaxIDSupplySST = New Global.System.Data.DataColumn("OldTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldTaxIDSupplySST)
            Me.columnOldTaxIDPurchaseSST = New Global.System.Data.DataColumn("OldTaxIDPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldTaxIDPurchaseSST)
            Me.columnNewTaxIDSupplySST = New Global.System.Data.DataColumn("NewTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewTaxIDSupplySST)
            Me.columnNewTaxIDPurchaseSST = New Global.System.Data.DataColumn("NewTaxIDPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewTaxIDPurchaseSST)
            Me.columnOldPriceSellAlertLevelMinValue = New Global.System.Data.DataColumn("OldPriceSellAlertLevelMinValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldPriceSellAlertLevelMinValue)
            Me.columnNewPriceSellAlertLevelMinValue = New Global.System.Data.DataColumn("NewPriceSellAlertLevelMinValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewPriceSellAlertLevelMinValue)
            Me.columnOldPriceSellAlertLevelMaxValue = New Global.System.Data.DataColumn("OldPriceSellAlertLevelMaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldPriceSellAlertLevelMaxValue)
            Me.columnNewPriceSellAlertLevelMaxValue = New Global.System.Data.DataColumn("NewPriceSellAlertLevelMaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewPriceSellAlertLevelMaxValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockPriceUpdaterD", New Global.System.Data.DataColumn() {Me.columnAcStockPriceUpdaterDID}, true))
            Me.columnAcStockPriceUpdaterDID.AllowDBNull = false
            Me.columnAcStockPriceUpdaterDID.Unique = true
            Me.columnAcStockPriceUpdaterDID.Caption = "Record ID"
            Me.columnAcStockPriceUpdaterDID.MaxLength = 40
            Me.columnAcStockPriceUpdaterMID.AllowDBNull = false
            Me.columnAcStockPriceUpdaterMID.Caption = "Document Number"
            Me.columnAcStockPriceUpdaterMID.MaxLength = 20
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
            Me.columnOldStockPrice1.AllowDBNull = false
            Me.columnOldStockPrice1.Caption = "Old Price 1"
            Me.columnOldStockPrice2.AllowDBNull = false
            Me.columnOldStockPrice2.Caption = "Old Price 2"
            Me.columnOldStockPrice3.AllowDBNull = false
            Me.columnOldStockPrice3.Caption = "Old Price 3"
            Me.columnOldStockPrice4.AllowDBNull = false
            Me.columnOldStockPrice4.Caption = "Old Price 4"
            Me.columnOldStockPrice5.AllowDBNull = false
            Me.columnOldStockPrice5.Caption = "Old Price 5"
            Me.columnNewStockPrice1.AllowDBNull = false
            Me.columnNewStockPrice1.Caption = "New Price 1"
            Me.columnNewStockPrice2.AllowDBNull = false
            Me.columnNewStockPrice2.Caption = "New Price 2"
            Me.columnNewStockPrice3.AllowDBNull = false
            Me.columnNewStockPrice3.Caption = "New Price 3"
            Me.columnNewStockPrice4.AllowDBNull = false
            Me.columnNewStockPrice4.Caption = "New Price 4"
            Me.columnNewStockPrice5.AllowDBNull = false
            Me.columnNewStockPrice5.Caption = "New Price 5"
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark1.MaxLength = 100
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnItemRemark3.Caption = "Remark 3"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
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
            Me.columnOldStockIsGSTInclusive.Caption = "Old Price 1 Is Tax Inclusive"
            Me.columnOldStockPrice2IsGSTInclusive.Caption = "Old Price 2 Is Tax Inclusive"
            Me.columnOldStockPrice3IsGSTInclusive.Caption = "Old Price 3 Is Tax Inclusive"
            Me.columnOldStockPrice4IsGSTInclusive.Caption = "Old Price 4 Is Tax Inclusive"
            Me.columnOldStockPrice5IsGSTInclusive.Caption = "Old Price 5 Is Tax Inclusive"
            Me.columnNewStockIsGSTInclusive.Caption = "New Price 1 Is Tax Inclusive"
            Me.columnNewStockIsGSTInclusive.MaxLength = 1
            Me.columnNewStockPrice2IsGSTInclusive.Caption = "New Price 2 Is Tax Inclusive"
            Me.columnNewStockPrice2IsGSTInclusive.MaxLength = 1
            Me.columnNewStockPrice3IsGSTInclusive.Caption = "New Price 3 Is Tax Inclusive"
            Me.columnNewStockPrice3IsGSTInclusive.MaxLength = 1
            Me.columnNewStockPrice4IsGSTInclusive.Caption = "New Price 4 Is Tax Inclusive"
            Me.columnNewStockPrice4IsGSTInclusive.MaxLength = 1
            Me.columnNewStockPrice5IsGSTInclusive.Caption = "New Price 5 Is Tax Inclusive"
            Me.columnNewStockPrice5IsGSTInclusive.MaxLength = 1
            Me.columnOldTaxIDSupply.Caption = "Old Tax ID Supply (GST)"
            Me.columnOldTaxIDSupply.MaxLength = 20
            Me.columnOldTaxIDPurchase.Caption = "Old Tax ID Purchase (GST)"
            Me.columnOldTaxIDPurchase.MaxLength = 20
            Me.columnNewTaxIDSupply.Caption = "New Tax ID Supply (GST)"
            Me.columnNewTaxIDSupply.MaxLength = 20
            Me.columnNewTaxIDPurchase.Caption = "New Tax ID Purchase (GST)"
            Me.columnNewTaxIDPurchase.MaxLength = 20
            Me.columnOldTaxIDSupplySST.Caption = "Old Tax ID Supply (SST)"
            Me.columnOldTaxIDSupplySST.MaxLength = 20
            Me.columnOldTaxIDPurchaseSST.Caption = "Old Tax ID Purchase (SST)"
            Me.columnOldTaxIDPurchaseSST.MaxLength = 20
            Me.columnNewTaxIDSupplySST.Caption = "New Tax ID Supply (SST)"
            Me.columnNewTaxIDSupplySST.MaxLength = 20
            Me.columnNewTaxIDPurchaseSST.Caption = "New Tax ID Purchase (SST)"
            Me.columnNewTaxIDPurchaseSST.MaxLength = 20
            Me.columnOldPriceSellAlertLevelMinValue.AllowDBNull = false
            Me.columnOldPriceSellAlertLevelMinValue.Caption = "Old Price Sell Min Value"
            Me.columnNewPriceSellAlertLevelMinValue.AllowDBNull = false
            Me.columnNewPriceSellAlertLevelMinValue.Caption = "New Price Sell Min Value"
            Me.columnOldPriceSellAlertLevelMaxValue.AllowDBNull = false
            Me.columnOldPriceSellAlertLevelMaxValue.Caption = "Old Price Sell Max Value"
            Me.columnNewPriceSellAlertLevelMaxValue.AllowDBNull = false
            Me.columnNewPriceSellAlertLevelMaxValue.Caption = "New Price Sell Max Value"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockPriceUpdaterDRow() As AcStockPriceUpdaterDRow
            Return CType(Me.NewRow,AcStockPriceUpdaterDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockPriceUpdaterDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockPriceUpdaterDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcStockPriceUpdaterDRowChanged(Me, New AcStockPriceUpdaterDRowChangeEvent(CType(e.Row,AcStockPriceUpdaterDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcStockPriceUpdaterDRowChanging(Me, New AcStockPriceUpdaterDRowChangeEvent(CType(e.Row,AcStockPriceUpdaterDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcStockPriceUpdaterDRowDeleted(Me, New AcStockPriceUpdaterDRowChangeEvent(CType(e.Row,AcStockPriceUpdaterDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcStockPriceUpdaterDRowDeleting(Me, New AcStockPriceUpdaterDRowChangeEvent(CType(e.Row,AcStockPriceUpdaterDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockPriceUpdaterDRow(ByVal row As AcStockPriceUpdaterDRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

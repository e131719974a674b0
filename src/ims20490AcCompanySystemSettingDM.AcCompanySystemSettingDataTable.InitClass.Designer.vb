Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCompanySystemSettingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnEnableNews = New Global.System.Data.DataColumn("EnableNews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableNews)
            Me.columnNewsScrollSpeed = New Global.System.Data.DataColumn("NewsScrollSpeed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewsScrollSpeed)
            Me.columnNewsRefreshRate = New Global.System.Data.DataColumn("NewsRefreshRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewsRefreshRate)
            Me.columnNewsSeparator = New Global.System.Data.DataColumn("NewsSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewsSeparator)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnAcStockBrandID = New Global.System.Data.DataColumn("AcStockBrandID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandID)
            Me.columnAcStockGroupID = New Global.System.Data.DataColumn("AcStockGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupID)
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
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
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcStockUOMDesc = New Global.System.Data.DataColumn("AcStockUOMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDesc)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnGovernmentTax = New Global.System.Data.DataColumn("GovernmentTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGovernmentTax)
            Me.columnServiceTax = New Global.System.Data.DataColumn("ServiceTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTax)
            Me.columnSmartSQLPostingAction = New Global.System.Data.DataColumn("SmartSQLPostingAction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartSQLPostingAction)
            Me.columnSmartSQLPostingMethod = New Global.System.Data.DataColumn("SmartSQLPostingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartSQLPostingMethod)
            Me.columnAcStockMatrixFormatID = New Global.System.Data.DataColumn("AcStockMatrixFormatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixFormatID)
            Me.columnAcCostingMethodID = New Global.System.Data.DataColumn("AcCostingMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostingMethodID)
            Me.columnIsStockDescription1IncludeBrand = New Global.System.Data.DataColumn("IsStockDescription1IncludeBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeBrand)
            Me.columnIsStockDescription1IncludeGroup = New Global.System.Data.DataColumn("IsStockDescription1IncludeGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeGroup)
            Me.columnIsStockDescription1IncludeCategory = New Global.System.Data.DataColumn("IsStockDescription1IncludeCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeCategory)
            Me.columnIsStockDescription1IncludeColor = New Global.System.Data.DataColumn("IsStockDescription1IncludeColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeColor)
            Me.columnIsStockDescription1IncludeSize = New Global.System.Data.DataColumn("IsStockDescription1IncludeSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeSize)
            Me.columnIsStockDescription1IncludeUDGroup1 = New Global.System.Data.DataColumn("IsStockDescription1IncludeUDGroup1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeUDGroup1)
            Me.columnIsStockDescription1IncludeUDGroup2 = New Global.System.Data.DataColumn("IsStockDescription1IncludeUDGroup2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeUDGroup2)
            Me.columnIsStockDescription1IncludeUDGroup3 = New Global.System.Data.DataColumn("IsStockDescription1IncludeUDGroup3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeUDGroup3)
            Me.columnIsStockDescription1IncludeStockArticleNo = New Global.System.Data.DataColumn("IsStockDescription1IncludeStockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDescription1IncludeStockArticleNo)
            Me.columnAcStockMatrixFormatDesc = New Global.System.Data.DataColumn("AcStockMatrixFormatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixFormatDesc)
            Me.columnAcCostingMethodDesc = New Global.System.Data.DataColumn("AcCostingMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostingMethodDesc)
            Me.columnIsStockAutoGenerateBarcode = New Global.System.Data.DataColumn("IsStockAutoGenerateBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockAutoGenerateBarcode)
            Me.columnAccountNoTradeDebtorControl = New Global.System.Data.DataColumn("AccountNoTradeDebtorControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTradeDebtorControl)
            Me.columnAccountNoTradeCreditorControl = New Global.System.Data.DataColumn("AccountNoTradeCreditorControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTradeCreditorControl)
            Me.columnAccountDescTradeDebtorControl = New Global.System.Data.DataColumn("AccountDescTradeDebtorControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTradeDebtorControl)
            Me.columnAccountDescTradeCreditorControl = New Global.System.Data.DataColumn("AccountDescTradeCreditorControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTradeCreditorControl)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnIsEnableGst = New Global.System.Data.DataColumn("IsEnableGst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGst)
            Me.columnGstEffectiveDate = New Global.System.Data.DataColumn("GstEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstEffectiveDate)
            Me.columnIsGSTInclusive = New Global.System.Data.DataColumn("IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTInclusive)
            Me.columnGstFillingFrequency = New Global.System.Data.DataColumn("GstFillingFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstFillingFrequency)
            Me.columnAccountNoSales = New Global.System.Data.DataColumn("AccountNoSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSales)
            Me.columnAccountNoSalesReturn = New Global.System.Data.DataColumn("AccountNoSalesReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesReturn)
            Me.columnAccountNoSalesTax = New Global.System.Data.DataColumn("AccountNoSalesTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesTax)
            Me.columnAccountNoSalesDiscount = New Global.System.Data.DataColumn("AccountNoSalesDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesDiscount)
            Me.columnAccountNoServiceCharge = New Global.System.Data.DataColumn("AccountNoServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoServiceCharge)
            Me.columnAccountNoBankCharge = New Global.System.Data.DataColumn("AccountNoBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoBankCharge)
            Me.columnAccountNoPurchase = New Global.System.Data.DataColumn("AccountNoPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchase)
            Me.columnAccountNoPurchaseReturn = New Global.System.Data.DataColumn("AccountNoPurchaseReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchaseReturn)
            Me.columnAccountNoPurchaseTax = New Global.System.Data.DataColumn("AccountNoPurchaseTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchaseTax)
            Me.columnAccountNoPurchaseDiscount = New Global.System.Data.DataColumn("AccountNoPurchaseDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchaseDiscount)
            Me.columnAccountNoRoundCent = New Global.System.Data.DataColumn("AccountNoRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoRoundCent)
            Me.columnAccountNoGainOnExchange = New Global.System.Data.DataColumn("AccountNoGainOnExchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGainOnExchange)
            Me.columnAccountNoLossOnExchange = New Global.System.Data.DataColumn("AccountNoLossOnExchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoLossOnExchange)
            Me.columnAccountNoOtherBalance = New Global.System.Data.DataColumn("AccountNoOtherBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoOtherBalance)
            Me.columnAccountNoSalesCashCollect = New Global.System.Data.DataColumn("AccountNoSalesCashCollect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesCashCollect)
            Me.columnAccountDescSales = New Global.System.Data.DataColumn("AccountDescSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSales)
            Me.columnAccountDescSalesReturn = New Global.System.Data.DataColumn("AccountDescSalesReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesReturn)
            Me.columnAccountDescSalesTax = New Global.System.Data.DataColumn("AccountDescSalesTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesTax)
            Me.columnAccountDescSalesDiscount = New Global.System.Data.DataColumn("AccountDescSalesDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesDiscount)
            Me.columnAccountDescServiceCharge = New Global.System.Data.DataColumn("AccountDescServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescServiceCharge)
            Me.columnAccountDescBankCharge = New Global.System.Data.DataColumn("AccountDescBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescBankCharge)
            Me.columnAccountDescPurchase = New Global.System.Data.DataColumn("AccountDescPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchase)
            Me.columnAccountDescPurchaseReturn = New Global.System.Data.DataColumn("AccountDescPurchaseReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchaseReturn)
            Me.columnAccountDescPurchaseTax = New Global.System.Data.DataColumn("AccountDescPurchaseTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchaseTax)
            Me.columnAccountDescPurchaseDiscount = New Global.System.Data.DataColumn("AccountDescPurchaseDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchaseDiscount)
            Me.columnAccountDescRoundCent = New Global.System.Data.DataColumn("AccountDescRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescRoundCent)
            Me.columnAccountDescOtherBalance = New Global.System.Data.DataColumn("AccountDescOtherBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescOtherBalance)
            Me.columnAccountDescGainOnExchange = New Global.System.Data.DataColumn("AccountDescGainOnExchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGainOnExchange)
            Me.columnAccountDescLossOnExchange = New Global.System.Data.DataColumn("AccountDescLossOnExchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescLossOnExchange)
            Me.columnAccountDescSalesCashCollect = New Global.System.Data.DataColumn("AccountDescSalesCashCollect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesCashCollect)
            Me.columnAcStockGLPostingID = New Global.System.Data.DataColumn("AcStockGLPostingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGLPostingID)
            Me.columnAcStockGLPostingDesc = New Global.System.Data.DataColumn("AcStockGLPostingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGLPostingDesc)
            Me.columnAccountNoServiceChargeGST = New Global.System.Data.DataColumn("AccountNoServiceChargeGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoServiceChargeGST)
            Me.columnAccountDescServiceChargeGST = New Global.System.Data.DataColumn("AccountDescServiceChargeGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescServiceChargeGST)
            Me.columnAccountNoGSTDeposit = New Global.System.Data.DataColumn("AccountNoGSTDeposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTDeposit)
            Me.columnAcTaxIDSupplyStandardRate = New Global.System.Data.DataColumn("AcTaxIDSupplyStandardRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplyStandardRate)
            Me.columnAcTaxIDSupplyZeroRate = New Global.System.Data.DataColumn("AcTaxIDSupplyZeroRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplyZeroRate)
            Me.columnAcTaxIDPurchaseStandardRate = New Global.System.Data.DataColumn("AcTaxIDPurchaseStandardRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchaseStandardRate)
            Me.columnAcTaxIDPurchaseZeroRate = New Global.System.Data.DataColumn("AcTaxIDPurchaseZeroRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchaseZeroRate)
            Me.columnAccountDescGSTDeposit = New Global.System.Data.DataColumn("AccountDescGSTDeposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTDeposit)
            Me.columnAccountNoGSTInputControl = New Global.System.Data.DataColumn("AccountNoGSTInputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTInputControl)
            Me.columnAccountNoGSTOutputControl = New Global.System.Data.DataColumn("AccountNoGSTOutputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTOutputControl)
            Me.columnAccountDescGSTInputControl = New Global.System.Data.DataColumn("AccountDescGSTInputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTInputControl)
            Me.columnAccountDescGSTOutputControl = New Global.System.Data.DataColumn("AccountDescGSTOutputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTOutputControl)
            Me.columnAccountNoTradeDebtorBadDebtControl = New Global.System.Data.DataColumn("AccountNoTradeDebtorBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTradeDebtorBadDebtControl)
            Me.columnAccountNoTradeCreditorBadDebtControl = New Global.System.Data.DataColumn("AccountNoTradeCreditorBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTradeCreditorBadDebtControl)
            Me.columnAccountNoBadDebt = New Global.System.Data.DataColumn("AccountNoBadDebt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoBadDebt)
            Me.columnAccountDescTradeDebtorBadDebtControl = New Global.System.Data.DataColumn("AccountDescTradeDebtorBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTradeDebtorBadDebtControl)
            Me.columnAccountDescTradeCreditorBadDebtControl = New Global.System.Data.DataColumn("AccountDescTradeCreditorBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTradeCreditorBadDebtControl)
            Me.columnAccountDescBadDebt = New Global.System.Data.DataColumn("AccountDescBadDebt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescBadDebt)
            Me.columnAccountNoGSTInputBadDebtControl = New Global.System.Data.DataColumn("AccountNoGSTInputBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTInputBadDebtControl)
            Me.columnAccountNoGSTOutputBadDebtControl = New Global.System.Data.DataColumn("AccountNoGSTOutputBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTOutputBadDebtControl)
            Me.columnAccountNoGSTReceivable = New Global.System.Data.DataColumn("AccountNoGSTReceivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTReceivable)
            Me.columnAccountNoGSTPayable = New Global.System.Data.DataColumn("AccountNoGSTPayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTPayable)
            Me.columnAccountDescGSTInputBadDebtControl = New Global.System.Data.DataColumn("AccountDescGSTInputBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTInputBadDebtControl)
            Me.columnAccountDescGSTOutputBadDebtControl = New Global.System.Data.DataColumn("AccountDescGSTOutputBadDebtControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTOutputBadDebtControl)
            Me.columnAccountDescGSTReceivable = New Global.System.Data.DataColumn("AccountDescGSTReceivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTReceivable)
            Me.columnAccountDescGSTPayable = New Global.System.Data.DataColumn("AccountDescGSTPayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTPayable)
            Me.columnAcLocationIDTransit = New Global.System.Data.DataColumn("AcLocationIDTransit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationIDTransit)
            Me.columnAcLocationDescTransit = New Global.System.Data.DataColumn("AcLocationDescTransit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDescTransit)
            Me.columnAccountNoPurchaseRoundCent = New Global.System.Data.DataColumn("AccountNoPurchaseRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPurchaseRoundCent)
            Me.columnAccountDescPurchaseRoundCent = New Global.System.Data.DataColumn("AccountDescPurchaseRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPurchaseRoundCent)
            Me.columnAccountNoGiftRuleGST = New Global.System.Data.DataColumn("AccountNoGiftRuleGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGiftRuleGST)
            Me.columnAccountDescGiftRuleGST = New Global.System.Data.DataColumn("AccountDescGiftRuleGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGiftRuleGST)
            Me.columnAccountNoDeferredGSTInput = New Global.System.Data.DataColumn("AccountNoDeferredGSTInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDeferredGSTInput)
            Me.columnAccountDescDeferredGSTInput = New Global.System.Data.DataColumn("AccountDescDeferredGSTInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDeferredGSTInput)
            Me.columnIsForceAcknowledgeCashSales = New Global.System.Data.DataColumn("IsForceAcknowledgeCashSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForceAcknowledgeCashSales)
            Me.columnCentRoundOptionCusQuotation = New Global.System.Data.DataColumn("CentRoundOptionCusQuotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusQuotation)
            Me.columnCentRoundOptionCusSalesOrder = New Global.System.Data.DataColumn("CentRoundOptionCusSalesOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusSalesOrder)
            Me.columnCentRoundOptionCusDeliveryOrder = New Global.System.Data.DataColumn("CentRoundOptionCusDeliveryOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusDeliveryOrder)
            Me.columnCentRoundOptionCusDeliveryReturn = New Global.System.Data.DataColumn("CentRoundOptionCusDeliveryReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusDeliveryReturn)
            Me.columnCentRoundOptionCusCashSales = New Global.System.Data.DataColumn("CentRoundOptionCusCashSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusCashSales)
            Me.columnCentRoundOptionCusInvoice = New Global.System.Data.DataColumn("CentRoundOptionCusInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusInvoice)
            Me.columnCentRoundOptionCusCreditNote = New Global.System.Data.DataColumn("CentRoundOptionCusCreditNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusCreditNote)
            Me.columnCentRoundOptionCusDebitNote = New Global.System.Data.DataColumn("CentRoundOptionCusDebitNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusDebitNote)
            Me.columnStockCostIsDeferredCalculate = New Global.System.Data.DataColumn("StockCostIsDeferredCalculate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCostIsDeferredCalculate)
            Me.columnStockCostDeferredCalculateMethod = New Global.System.Data.DataColumn("StockCostDeferredCalculateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCostDeferredCalculateMethod)
            Me.columnEnablePrefetchRecord = New Global.System.Data.DataColumn("EnablePrefetchRecord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePrefetchRecord)
            Me.columnPrefetchRecordCount = New Global.System.Data.DataColumn("PrefetchRecordCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefetchRecordCount)
            Me.columnGSTCountryID = New Global.System.Data.DataColumn("GSTCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCountryID)
            Me.columnGSTBadDebtReliefClaimableMonths = New Global.System.Data.DataColumn("GSTBadDebtReliefClaimableMonths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBadDebtReliefClaimableMonths)
            Me.columnGSTEnabledDeliveryOrderRules = New Global.System.Data.DataColumn("GSTEnabledDeliveryOrderRules", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTEnabledDeliveryOrderRules)
            Me.columnAccountNoGSTExpenses = New Global.System.Data.DataColumn("AccountNoGSTExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTExpenses)
            Me.columnAccountDescGSTExpenses = New Global.System.Data.DataColumn("AccountDescGSTExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTExpenses)
            Me.columnAcTaxIDBankCharge = New Global.System.Data.DataColumn("AcTaxIDBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDBankCharge)
            Me.columnShowBusinessStartupWizardOnStartup = New Global.System.Data.DataColumn("ShowBusinessStartupWizardOnStartup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBusinessStartupWizardOnStartup)
            Me.columnEnableStockControlByPurchaseGroup = New Global.System.Data.DataColumn("EnableStockControlByPurchaseGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableStockControlByPurchaseGroup)
            Me.columnEnableStockControlBySKU = New Global.System.Data.DataColumn("EnableStockControlBySKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableStockControlBySKU)
            Me.columnAcTaxIDRealizedGainLoss = New Global.System.Data.DataColumn("AcTaxIDRealizedGainLoss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDRealizedGainLoss)
            Me.columnAccountNoGSTNoClaimedExpenses = New Global.System.Data.DataColumn("AccountNoGSTNoClaimedExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTNoClaimedExpenses)
            Me.columnAccountDescGSTNoClaimedExpenses = New Global.System.Data.DataColumn("AccountDescGSTNoClaimedExpenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTNoClaimedExpenses)
            Me.columnEnableLocationControl = New Global.System.Data.DataColumn("EnableLocationControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableLocationControl)
            Me.columnIsShowNumberingForStartMenu = New Global.System.Data.DataColumn("IsShowNumberingForStartMenu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShowNumberingForStartMenu)
            Me.columnSystemMenuOptions = New Global.System.Data.DataColumn("SystemMenuOptions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemMenuOptions)
            Me.columnCustomerDefaultPrice = New Global.System.Data.DataColumn("CustomerDefaultPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerDefaultPrice)
            Me.columnIsEnabledBatchPostingPOSCashSales = New Global.System.Data.DataColumn("IsEnabledBatchPostingPOSCashSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnabledBatchPostingPOSCashSales)
            Me.columnCostValue = New Global.System.Data.DataColumn("CostValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostValue)
            Me.columnCostCode = New Global.System.Data.DataColumn("CostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostCode)
            Me.columnEnableAuditTrail = New Global.System.Data.DataColumn("EnableAuditTrail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableAuditTrail)
            Me.columnStockPriceMarkupOption = New Global.System.Data.DataColumn("StockPriceMarkupOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPriceMarkupOption)
            Me.columnAcStockUOMIDDimension = New Global.System.Data.DataColumn("AcStockUOMIDDimension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDDimension)
            Me.columnAcStockUOMIDWeight = New Global.System.Data.DataColumn("AcStockUOMIDWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeight)
            Me.columnAcStockUOMIDWeighingType = New Global.System.Data.DataColumn("AcStockUOMIDWeighingType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeighingType)
            Me.columnAcStockUOMIDDimensionDesc = New Global.System.Data.DataColumn("AcStockUOMIDDimensionDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDDimensionDesc)
            Me.columnAcStockUOMIDWeightDesc = New Global.System.Data.DataColumn("AcStockUOMIDWeightDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeightDesc)
            Me.columnAcStockUOMIDWeighingTypeDesc = New Global.System.Data.DataColumn("AcStockUOMIDWeighingTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDWeighingTypeDesc)
            Me.columnAutoCheckNewVersionOption = New Global.System.Data.DataColumn("AutoCheckNewVersionOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoCheckNewVersionOption)
            Me.columnIsNotifyForNewVersion = New Global.System.Data.DataColumn("IsNotifyForNewVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNotifyForNewVersion)
            Me.columnIsNotifyForNewBuild = New Global.System.Data.DataColumn("IsNotifyForNewBuild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNotifyForNewBuild)
            Me.columnIsNotifyForNewHotfix = New Global.System.Data.DataColumn("IsNotifyForNewHotfix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNotifyForNewHotfix)
            Me.columnNewVersionNotifyOption = New Global.System.Data.DataColumn("NewVersionNotifyOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewVersionNotifyOption)
            Me.columnIsAllowedPerformUpgrade = New Global.System.Data.DataColumn("IsAllowedPerformUpgrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowedPerformUpgrade)
            Me.columnIsAllowedPerformUpdate = New Global.System.Data.DataColumn("IsAllowedPerformUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowedPerformUpdate)
            Me.columnIsAllowedPerformHotfix = New Global.System.Data.DataColumn("IsAllowedPerformHotfix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowedPerformHotfix)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnSVTEffectiveFromDate = New Global.System.Data.DataColumn("SVTEffectiveFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTEffectiveFromDate)
            Me.columnSVTEffectiveToDate = New Global.System.Data.DataColumn("SVTEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTEffectiveToDate)
            Me.columnSVTFillingFrequency = New Global.System.Data.DataColumn("SVTFillingFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTFillingFrequency)
            Me.columnAcTaxIDServiceChargeSVT = New Global.System.Data.DataColumn("AcTaxIDServiceChargeSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDServiceChargeSVT)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnSLTEffectiveFromDate = New Global.System.Data.DataColumn("SLTEffectiveFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTEffectiveFromDate)
            Me.columnSLTEffectiveToDate = New Global.System.Data.DataColumn("SLTEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTEffectiveToDate)
            Me.columnSLTFillingFrequency = New Global.System.Data.DataColumn("SLTFillingFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTFillingFrequency)
            Me.columnGSTEffectiveToDate = New Global.System.Data.DataColumn("GSTEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTEffectiveToDate)
            Me.columnAcTaxIDSupplySST = New Global.System.Data.DataColumn("AcTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplySST)
            Me.columnAccountNoSVTOutputControl = New Global.System.Data.DataColumn("AccountNoSVTOutputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSVTOutputControl)
            Me.columnAccountNoSLTOutputControl = New Global.System.Data.DataColumn("AccountNoSLTOutputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSLTOutputControl)
            Me.columnAccountNoServiceChargeSVT = New Global.System.Data.DataColumn("AccountNoServiceChargeSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoServiceChargeSVT)
            Me.columnAccountNoSVTPayable = New Global.System.Data.DataColumn("AccountNoSVTPayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSVTPayable)
            Me.columnAccountNoSVTReceivable = New Global.System.Data.DataColumn("AccountNoSVTReceivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSVTReceivable)
            Me.columnAccountNoSLTPayable = New Global.System.Data.DataColumn("AccountNoSLTPayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSLTPayable)
            Me.columnAccountNoSLTReceivable = New Global.System.Data.DataColumn("AccountNoSLTReceivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSLTReceivable)
            Me.columnAccountDescSVTOutputControl = New Global.System.Data.DataColumn("AccountDescSVTOutputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSVTOutputControl)
            Me.columnAccountDescSLTOutputControl = New Global.System.Data.DataColumn("AccountDescSLTOutputControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSLTOutputControl)
            Me.columnAccountDescSVTReceivable = New Global.System.Data.DataColumn("AccountDescSVTReceivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSVTReceivable)
            Me.columnAccountDescSVTPayable = New Global.System.Data.DataColumn("AccountDescSVTPayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSVTPayable)
            Me.columnAccountDescSLTReceivable = New Global.System.Data.DataColumn("AccountDescSLTReceivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSLTReceivable)
            Me.columnAccountDescSLTPayable = New Global.System.Data.DataColumn("AccountDescSLTPayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSLTPayable)
            Me.columnAccountDescServiceChargeSVT = New Global.System.Data.DataColumn("AccountDescServiceChargeSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescServiceChargeSVT)
            Me.columnIsPriceSSTExclusive = New Global.System.Data.DataColumn("IsPriceSSTExclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPriceSSTExclusive)
            Me.columnIsNotAllowedChangeQtyDetailInStockTransfer = New Global.System.Data.DataColumn("IsNotAllowedChangeQtyDetailInStockTransfer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNotAllowedChangeQtyDetailInStockTransfer)
            Me.columnAcTaxIDPurchaseSST = New Global.System.Data.DataColumn("AcTaxIDPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDPurchaseSST)
            Me.columnAccountNoSVTOutputControlPending = New Global.System.Data.DataColumn("AccountNoSVTOutputControlPending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSVTOutputControlPending)
            Me.columnAccountDescSVTOutputControlPending = New Global.System.Data.DataColumn("AccountDescSVTOutputControlPending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSVTOutputControlPending)
            Me.columnStockCostAverageNonCostInputMethod = New Global.System.Data.DataColumn("StockCostAverageNonCostInputMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCostAverageNonCostInputMethod)
            Me.columnStockCostAverageCostTypeFirstEntryOfTheDay = New Global.System.Data.DataColumn("StockCostAverageCostTypeFirstEntryOfTheDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCostAverageCostTypeFirstEntryOfTheDay)
            Me.columnIsEnableImportLock = New Global.System.Data.DataColumn("IsEnableImportLock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableImportLock)
            Me.columnIsEnableDocumentSearchHistory = New Global.System.Data.DataColumn("IsEnableDocumentSearchHistory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableDocumentSearchHistory)
            Me.columnIsEnablePrintControlPurchaseOrder = New Global.System.Data.DataColumn("IsEnablePrintControlPurchaseOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePrintControlPurchaseOrder)
            Me.columnIBankEffectiveDate = New Global.System.Data.DataColumn("IBankEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBankEffectiveDate)
            Me.columnShoppe2GoVendor = New Global.System.Data.DataColumn("Shoppe2GoVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoVendor)
            Me.columnEnableReportCustomQuery = New Global.System.Data.DataColumn("EnableReportCustomQuery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableReportCustomQuery)
            Me.columnEnableSearchLimitControl = New Global.System.Data.DataColumn("EnableSearchLimitControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableSearchLimitControl)
            Me.columnSearchLimitControlCount = New Global.System.Data.DataColumn("SearchLimitControlCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchLimitControlCount)
            Me.columnIsEnforcePasswordComplexityForPOSUser = New Global.System.Data.DataColumn("IsEnforcePasswordComplexityForPOSUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnforcePasswordComplexityForPOSUser)
            Me.columnIsEnableQuantityAlertLevelOnSellForPOS = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSellForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSellForPOS)
            Me.columnQuantityAlertLevelOnSellMethodForPOS = New Global.System.Data.DataColumn("QuantityAlertLevelOnSellMethodForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAlertLevelOnSellMethodForPOS)
            Me.columnEnableReportEmailSchedule = New Global.System.Data.DataColumn("EnableReportEmailSchedule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableReportEmailSchedule)
            Me.columnEnableReportBatchFileExport = New Global.System.Data.DataColumn("EnableReportBatchFileExport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableReportBatchFileExport)
            Me.columnEnableStockExtraField = New Global.System.Data.DataColumn("EnableStockExtraField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableStockExtraField)
            Me.columnEnablePurchaseRequestPostingInStockTransit = New Global.System.Data.DataColumn("EnablePurchaseRequestPostingInStockTransit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePurchaseRequestPostingInStockTransit)
            Me.columnIsStockAutoGenerateStockID = New Global.System.Data.DataColumn("IsStockAutoGenerateStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockAutoGenerateStockID)
            Me.columnAutoGenerateStockIDPattern = New Global.System.Data.DataColumn("AutoGenerateStockIDPattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoGenerateStockIDPattern)
            Me.columnIsEnableCloseCounterMessageOnPOSLogout = New Global.System.Data.DataColumn("IsEnableCloseCounterMessageOnPOSLogout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableCloseCounterMessageOnPOSLogout)
            Me.columnPriceCode = New Global.System.Data.DataColumn("PriceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCode)
            Me.columnIsEnablePOSNewMemberInputMemberNumber = New Global.System.Data.DataColumn("IsEnablePOSNewMemberInputMemberNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePOSNewMemberInputMemberNumber)
            Me.columnCustomerPopUpSearchIncludeMember = New Global.System.Data.DataColumn("CustomerPopUpSearchIncludeMember", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerPopUpSearchIncludeMember)
            Me.columnIsDisAllowedSaveEmptyStockDoc = New Global.System.Data.DataColumn("IsDisAllowedSaveEmptyStockDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisAllowedSaveEmptyStockDoc)
            Me.columnIsEnableCreditLimitAndTermForSalesOrder = New Global.System.Data.DataColumn("IsEnableCreditLimitAndTermForSalesOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableCreditLimitAndTermForSalesOrder)
            Me.columnIsEnableItemAccumulationForPOS = New Global.System.Data.DataColumn("IsEnableItemAccumulationForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableItemAccumulationForPOS)
            Me.columnWhatsappMethod = New Global.System.Data.DataColumn("WhatsappMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsappMethod)
            Me.columnIsEnablePosEReceipt = New Global.System.Data.DataColumn("IsEnablePosEReceipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePosEReceipt)
            Me.columnEnableCustomerLocationControl = New Global.System.Data.DataColumn("EnableCustomerLocationControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableCustomerLocationControl)
            Me.columnIsEnableRFIDModuleForPOS = New Global.System.Data.DataColumn("IsEnableRFIDModuleForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableRFIDModuleForPOS)
            Me.columnRFIDModuleType = New Global.System.Data.DataColumn("RFIDModuleType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFIDModuleType)
            Me.columnIsEnableWhatsappReportSchedule = New Global.System.Data.DataColumn("IsEnableWhatsappReportSchedule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableWhatsappReportSchedule)
            Me.columnIsEnablePOSSalesmanCustomerStockBind = New Global.System.Data.DataColumn("IsEnablePOSSalesmanCustomerStockBind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePOSSalesmanCustomerStockBind)
            Me.columnIsEnableEInvoiceMYS = New Global.System.Data.DataColumn("IsEnableEInvoiceMYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableEInvoiceMYS)
            Me.columnEInvoiceMYSEffectiveFromDate = New Global.System.Data.DataColumn("EInvoiceMYSEffectiveFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSEffectiveFromDate)
            Me.columnEInvoiceMYSEffectiveToDate = New Global.System.Data.DataColumn("EInvoiceMYSEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSEffectiveToDate)
            Me.columnEInvoiceMYSProcessFrequency = New Global.System.Data.DataColumn("EInvoiceMYSProcessFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSProcessFrequency)
            Me.columnEInvoiceMYSConsolidateByDaysAfterMonth = New Global.System.Data.DataColumn("EInvoiceMYSConsolidateByDaysAfterMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSConsolidateByDaysAfterMonth)
            Me.columnCentRoundOptionCusRefundNote = New Global.System.Data.DataColumn("CentRoundOptionCusRefundNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentRoundOptionCusRefundNote)
            Me.columnEnableSearchLimitControlCustomer = New Global.System.Data.DataColumn("EnableSearchLimitControlCustomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableSearchLimitControlCustomer)
            Me.columnSearchLimitControlCountCustomer = New Global.System.Data.DataColumn("SearchLimitControlCountCustomer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchLimitControlCountCustomer)
            Me.columnEnableSearchLimitControlStock = New Global.System.Data.DataColumn("EnableSearchLimitControlStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableSearchLimitControlStock)
            Me.columnSearchLimitControlCountStock = New Global.System.Data.DataColumn("SearchLimitControlCountStock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchLimitControlCountStock)
            Me.columnEnableSearchLimitControlSupplier = New Global.System.Data.DataColumn("EnableSearchLimitControlSupplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableSearchLimitControlSupplier)
            Me.columnSearchLimitControlCountSupplier = New Global.System.Data.DataColumn("SearchLimitControlCountSupplier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchLimitControlCountSupplier)
            Me.columnCostAdvanceCalculationMethod = New Global.System.Data.DataColumn("CostAdvanceCalculationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostAdvanceCalculationMethod)
            Me.columnAcStockUOMIDVolume = New Global.System.Data.DataColumn("AcStockUOMIDVolume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDVolume)
            Me.columnAcStockUOMIDVolumeDesc = New Global.System.Data.DataColumn("AcStockUOMIDVolumeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDVolumeDesc)
            Me.columnAcStockIDMRRental = New Global.System.Data.DataColumn("AcStockIDMRRental", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDMRRental)
            Me.columnAcStockUOMIDMRRental = New Global.System.Data.DataColumn("AcStockUOMIDMRRental", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDMRRental)
            Me.columnAcStockIDMRMinimumCharge = New Global.System.Data.DataColumn("AcStockIDMRMinimumCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDMRMinimumCharge)
            Me.columnAcStockUOMIDMRMinimumCharge = New Global.System.Data.DataColumn("AcStockUOMIDMRMinimumCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDMRMinimumCharge)
            Me.columnQuantityAlertLevelOnSellBalanceTypeForPOS = New Global.System.Data.DataColumn("QuantityAlertLevelOnSellBalanceTypeForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAlertLevelOnSellBalanceTypeForPOS)
            Me.columnIsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS)
            Me.columnIsEnableWorkshop = New Global.System.Data.DataColumn("IsEnableWorkshop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableWorkshop)
            Me.columnAcWSVehicleModelID = New Global.System.Data.DataColumn("AcWSVehicleModelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSVehicleModelID)
            Me.columnAcWSMechanicID = New Global.System.Data.DataColumn("AcWSMechanicID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSMechanicID)
            Me.columnAcWSVehicleModelDesc = New Global.System.Data.DataColumn("AcWSVehicleModelDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSVehicleModelDesc)
            Me.columnAcWSMechanicName = New Global.System.Data.DataColumn("AcWSMechanicName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSMechanicName)
            Me.columnAcStockIDTakeAwayCharge = New Global.System.Data.DataColumn("AcStockIDTakeAwayCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDTakeAwayCharge)
            Me.columnAcStockUOMIDTakeAwayCharge = New Global.System.Data.DataColumn("AcStockUOMIDTakeAwayCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDTakeAwayCharge)
            Me.columnIsStockIDMandatoryForTran = New Global.System.Data.DataColumn("IsStockIDMandatoryForTran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockIDMandatoryForTran)
            Me.columnIsBlockEmptyStockFromQuotation = New Global.System.Data.DataColumn("IsBlockEmptyStockFromQuotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBlockEmptyStockFromQuotation)
            Me.columnIsEnableReportFilterMultiSelectAdvanceSearch = New Global.System.Data.DataColumn("IsEnableReportFilterMultiSelectAdvanceSearch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableReportFilterMultiSelectAdvanceSearch)
            Me.columnEInvoiceMYSConsolidateMethod = New Global.System.Data.DataColumn("EInvoiceMYSConsolidateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSConsolidateMethod)
            Me.columnEInvoiceMYSConsolidateByDocumentRecordPerBatch = New Global.System.Data.DataColumn("EInvoiceMYSConsolidateByDocumentRecordPerBatch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSConsolidateByDocumentRecordPerBatch)
            Me.columnIsEnableQuantityAlertLevelOnSellForSalesOrder = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSellForSalesOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSellForSalesOrder)
            Me.columnIsEnableQuantityAlertLevelOnSellIncludePO = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSellIncludePO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSellIncludePO)
            Me.columnIsEnableQuantityAlertLevelOnSellIncludeSO = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnSellIncludeSO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnSellIncludeSO)
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludePO = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnPurchaseIncludePO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludePO)
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludeSO = New Global.System.Data.DataColumn("IsEnableQuantityAlertLevelOnPurchaseIncludeSO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludeSO)
            Me.columnQuantityAlertLevelOnSellPOMethod = New Global.System.Data.DataColumn("QuantityAlertLevelOnSellPOMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAlertLevelOnSellPOMethod)
            Me.columnQuantityAlertLevelOnPurchaseSOMethod = New Global.System.Data.DataColumn("QuantityAlertLevelOnPurchaseSOMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAlertLevelOnPurchaseSOMethod)
            Me.columnIsEnableRHBDuitNowIntegration = New Global.System.Data.DataColumn("IsEnableRHBDuitNowIntegration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableRHBDuitNowIntegration)
            Me.columnAccountGainAndLossDateMethod = New Global.System.Data.DataColumn("AccountGainAndLossDateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountGainAndLossDateMethod)
            Me.columnIsEnableStockControlByStockDepartment = New Global.System.Data.DataColumn("IsEnableStockControlByStockDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableStockControlByStockDepartment)
            Me.columnAcStockDepartmentID = New Global.System.Data.DataColumn("AcStockDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.columnAcStockDepartmentDesc = New Global.System.Data.DataColumn("AcStockDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentDesc)
            Me.columnIsEnableBatchBarcodeSeparate = New Global.System.Data.DataColumn("IsEnableBatchBarcodeSeparate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableBatchBarcodeSeparate)
            Me.columnBatchBarcodeSeparator = New Global.System.Data.DataColumn("BatchBarcodeSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchBarcodeSeparator)
            Me.columnIsEnableAutoNumberMemberCodeForPOS = New Global.System.Data.DataColumn("IsEnableAutoNumberMemberCodeForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoNumberMemberCodeForPOS)
            Me.columnIsEnablePeppol = New Global.System.Data.DataColumn("IsEnablePeppol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePeppol)
            Me.columnIsEnableMRAPINotification = New Global.System.Data.DataColumn("IsEnableMRAPINotification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableMRAPINotification)
            Me.columnIsEnableEInvoiceMYSThresholdMandatory = New Global.System.Data.DataColumn("IsEnableEInvoiceMYSThresholdMandatory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableEInvoiceMYSThresholdMandatory)
            Me.columnEInvoiceMYSThresholdMandatoryEffectiveDate = New Global.System.Data.DataColumn("EInvoiceMYSThresholdMandatoryEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSThresholdMandatoryEffectiveDate)
            Me.columnEInvoiceMYSThresholdMandatory = New Global.System.Data.DataColumn("EInvoiceMYSThresholdMandatory", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSThresholdMandatory)
            Me.columnAcPeppolSubmissionType = New Global.System.Data.DataColumn("AcPeppolSubmissionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolSubmissionType)
            Me.columnIsEnableGrossProfitCalculation = New Global.System.Data.DataColumn("IsEnableGrossProfitCalculation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGrossProfitCalculation)
            Me.columnIsEnableSalesTrendCalculation = New Global.System.Data.DataColumn("IsEnableSalesTrendCalculation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSalesTrendCalculation)
            Me.columnIsEnableCalteVanMemberForPOS = New Global.System.Data.DataColumn("IsEnableCalteVanMemberForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableCalteVanMemberForPOS)
            Me.columnIsEnableAlertWhenDuplicateStockID = New Global.System.Data.DataColumn("IsEnableAlertWhenDuplicateStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAlertWhenDuplicateStockID)
            Me.columnAcEInvoiceItemClassificationID = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationID)
            Me.columnAcEInvoiceItemTaxTypeID = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID)
            Me.columnAcEInvoiceItemClassificationDesc = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationDesc)
            Me.columnAcEInvoiceItemTaxTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc)
            Me.columnCostCalculationMethod = New Global.System.Data.DataColumn("CostCalculationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostCalculationMethod)
            Me.columnIsPostNonTradeAccountDetails = New Global.System.Data.DataColumn("IsPostNonTradeAccountDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostNonTradeAccountDetails)
            Me.columnSalesTrendCalculationPOMethod = New Global.System.Data.DataColumn("SalesTrendCalculationPOMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTrendCalculationPOMethod)
            Me.columnPromotionPriorityMode = New Global.System.Data.DataColumn("PromotionPriorityMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromotionPriorityMode)
            Me.columnSupplierDefaultPrice = New Global.System.Data.DataColumn("SupplierDefaultPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierDefaultPrice)
            Me.columnSalesOrderImportDefaultPrice = New Global.System.Data.DataColumn("SalesOrderImportDefaultPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesOrderImportDefaultPrice)
            Me.columnPOItemSellingPriceMethod = New Global.System.Data.DataColumn("POItemSellingPriceMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOItemSellingPriceMethod)
            Me.columnIsAllowPartialImportSalesOrderWithDeposit = New Global.System.Data.DataColumn("IsAllowPartialImportSalesOrderWithDeposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowPartialImportSalesOrderWithDeposit)
            Me.columnDepositAllocationMethodForPartialImport = New Global.System.Data.DataColumn("DepositAllocationMethodForPartialImport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositAllocationMethodForPartialImport)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCompanySystemSetting", New Global.System.Data.DataColumn() {Me.columnAcCompanyID}, true))
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Unique = true
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnEnableNews.AllowDBNull = false
            Me.columnEnableNews.Caption = ""
            Me.columnEnableNews.MaxLength = 1
            Me.columnNewsScrollSpeed.AllowDBNull = false
            Me.columnNewsScrollSpeed.Caption = ""
            Me.columnNewsRefreshRate.AllowDBNull = false
            Me.columnNewsRefreshRate.Caption = ""
            Me.columnNewsSeparator.AllowDBNull = false
            Me.columnNewsSeparator.Caption = ""
            Me.columnNewsSeparator.MaxLength = 10
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnAcStockBrandID.AllowDBNull = false
            Me.columnAcStockBrandID.Caption = "Brand ID"
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockGroupID.AllowDBNull = false
            Me.columnAcStockGroupID.Caption = "Group ID"
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockCategoryID.AllowDBNull = false
            Me.columnAcStockCategoryID.Caption = "Category ID"
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockColorID.AllowDBNull = false
            Me.columnAcStockColorID.Caption = "Color ID"
            Me.columnAcStockColorID.MaxLength = 20
            Me.columnAcStockSizeID.AllowDBNull = false
            Me.columnAcStockSizeID.Caption = "Size ID"
            Me.columnAcStockSizeID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.AllowDBNull = false
            Me.columnAcStockUDGroup1ID.Caption = "UD Group 1 ID"
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.AllowDBNull = false
            Me.columnAcStockUDGroup2ID.Caption = "UD Group 2 ID"
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.AllowDBNull = false
            Me.columnAcStockUDGroup3ID.Caption = "UD Group 3 ID"
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnCreateBy.Caption = ""
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = ""
            Me.columnEditBy.Caption = ""
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = ""
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcStockUOMDesc.Caption = "UOM Description"
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockBrandDesc.Caption = "Brand Description"
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.Caption = "Category Description"
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.Caption = "Group Description"
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockColorDesc.Caption = "Color Description"
            Me.columnAcStockColorDesc.MaxLength = 100
            Me.columnAcStockSizeDesc.Caption = "Size Description"
            Me.columnAcStockSizeDesc.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.Caption = "UD Group 1 Description"
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.Caption = "UD Group 2 Description"
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.Caption = "UD Group 3 Description"
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnAcLocationDesc.Caption = ""
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = ""
            Me.columnAcLocationID.MaxLength = 20
            Me.columnGovernmentTax.AllowDBNull = false
            Me.columnGovernmentTax.Caption = ""
            Me.columnServiceTax.AllowDBNull = false
            Me.columnServiceTax.Caption = ""
            Me.columnSmartSQLPostingAction.MaxLength = 10
            Me.columnSmartSQLPostingMethod.MaxLength = 10
            Me.columnAcStockMatrixFormatID.AllowDBNull = false
            Me.columnAcStockMatrixFormatID.Caption = "Stock Matrix Format ID"
            Me.columnAcStockMatrixFormatID.MaxLength = 20
            Me.columnAcCostingMethodID.AllowDBNull = false
            Me.columnAcCostingMethodID.Caption = "Costing Method ID"
            Me.columnAcCostingMethodID.MaxLength = 20
            Me.columnIsStockDescription1IncludeBrand.AllowDBNull = false
            Me.columnIsStockDescription1IncludeBrand.Caption = "Is Stock Description 1 Include Brand"
            Me.columnIsStockDescription1IncludeBrand.MaxLength = 1
            Me.columnIsStockDescription1IncludeGroup.AllowDBNull = false
            Me.columnIsStockDescription1IncludeGroup.Caption = "Is Stock Description 1 Include Group"
            Me.columnIsStockDescription1IncludeGroup.MaxLength = 1
            Me.columnIsStockDescription1IncludeCategory.AllowDBNull = false
            Me.columnIsStockDescription1IncludeCategory.Caption = "Is Stock Description 1 Include Category"
            Me.columnIsStockDescription1IncludeCategory.MaxLength = 1
            Me.columnIsStockDescription1IncludeColor.AllowDBNull = false
            Me.columnIsStockDescription1IncludeColor.Caption = "Is Stock Description 1 Include Color"
            Me.columnIsStockDescription1IncludeColor.MaxLength = 1
            Me.columnIsStockDescription1IncludeSize.AllowDBNull = false
            Me.columnIsStockDescription1IncludeSize.Caption = "Is Stock Description 1 Include Size"
            Me.columnIsStockDescription1IncludeSize.MaxLength = 1
            Me.columnIsStockDescription1IncludeUDGroup1.AllowDBNull = false
            Me.columnIsStockDescription1IncludeUDGroup1.Caption = "Is Stock Description 1 Include UDGroup 1"
            Me.columnIsStockDescription1IncludeUDGroup1.MaxLength = 1
            Me.columnIsStockDescription1IncludeUDGroup2.AllowDBNull = false
            Me.columnIsStockDescription1IncludeUDGroup2.Caption = "Is Stock Description 1 Include UDGroup 2"
            Me.columnIsStockDescription1IncludeUDGroup2.MaxLength = 1
            Me.columnIsStockDescription1IncludeUDGroup3.AllowDBNull = false
            Me.columnIsStockDescription1IncludeUDGroup3.Caption = "Is Stock Description 1 Include UDGroup 3"
            Me.columnIsStockDescription1IncludeUDGroup3.MaxLength = 1
            Me.columnIsStockDescription1IncludeStockArticleNo.Caption = "Is Stock Description 1 Include Stock Article No"
            Me.columnAcStockMatrixFormatDesc.MaxLength = 100
            Me.columnAcCostingMethodDesc.Caption = "Costing Method Description"
            Me.columnAcCostingMethodDesc.MaxLength = 100
            Me.columnIsStockAutoGenerateBarcode.AllowDBNull = false
            Me.columnIsStockAutoGenerateBarcode.Caption = "Is Stock Auto Generate Barcode"
            Me.columnIsStockAutoGenerateBarcode.MaxLength = 1
            Me.columnAccountNoTradeDebtorControl.AllowDBNull = false
            Me.columnAccountNoTradeDebtorControl.Caption = "Trade Debtor Control Account"
            Me.columnAccountNoTradeDebtorControl.MaxLength = 20
            Me.columnAccountNoTradeCreditorControl.AllowDBNull = false
            Me.columnAccountNoTradeCreditorControl.Caption = "Trade Creditor Control Account"
            Me.columnAccountNoTradeCreditorControl.MaxLength = 20
            Me.columnAccountDescTradeDebtorControl.Caption = "Trade Debtor Control Account Description"
            Me.columnAccountDescTradeDebtorControl.MaxLength = 100
            Me.columnAccountDescTradeCreditorControl.Caption = "Trade Creditor Control Account Description"
            Me.columnAccountDescTradeCreditorControl.MaxLength = 100
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnIsEnableGst.AllowDBNull = false
            Me.columnIsEnableGst.Caption = "Enable Goods and Service Tax"
            Me.columnIsEnableGst.MaxLength = 1
            Me.columnGstEffectiveDate.AllowDBNull = false
            Me.columnGstEffectiveDate.Caption = "GST Effective Date"
            Me.columnIsGSTInclusive.AllowDBNull = false
            Me.columnIsGSTInclusive.Caption = "Inclusive GST for all Documents"
            Me.columnIsGSTInclusive.MaxLength = 1
            Me.columnGstFillingFrequency.AllowDBNull = false
            Me.columnGstFillingFrequency.Caption = "GST Filling Frequency"
            Me.columnAccountNoSales.AllowDBNull = false
            Me.columnAccountNoSales.Caption = "Sales Account"
            Me.columnAccountNoSales.MaxLength = 20
            Me.columnAccountNoSalesReturn.AllowDBNull = false
            Me.columnAccountNoSalesReturn.Caption = "Sales Return Account"
            Me.columnAccountNoSalesReturn.MaxLength = 20
            Me.columnAccountNoSalesTax.AllowDBNull = false
            Me.columnAccountNoSalesTax.Caption = "Sales Tax Account"
            Me.columnAccountNoSalesTax.MaxLength = 20
            Me.columnAccountNoSalesDiscount.AllowDBNull = false
            Me.columnAccountNoSalesDiscount.Caption = "Sales Discount Account"
            Me.columnAccountNoSalesDiscount.MaxLength = 20
            Me.columnAccountNoServiceCharge.AllowDBNull = false
            Me.columnAccountNoServiceCharge.Caption = "Service Charge Account"
            Me.columnAccountNoServiceCharge.MaxLength = 20
            Me.columnAccountNoBankCharge.AllowDBNull = false
            Me.columnAccountNoBankCharge.Caption = "Bank Charge Account"
            Me.columnAccountNoBankCharge.MaxLength = 20
            Me.columnAccountNoPurchase.AllowDBNull = false
            Me.columnAccountNoPurchase.Caption = "Purchase Account"
            Me.columnAccountNoPurchase.MaxLength = 20
            Me.columnAccountNoPurchaseReturn.AllowDBNull = false
            Me.columnAccountNoPurchaseReturn.Caption = "Purchase Return Account"
            Me.columnAccountNoPurchaseReturn.MaxLength = 20
            Me.columnAccountNoPurchaseTax.AllowDBNull = false
            Me.columnAccountNoPurchaseTax.Caption = "Purchase Tax Account"
            Me.columnAccountNoPurchaseTax.MaxLength = 20
            Me.columnAccountNoPurchaseDiscount.AllowDBNull = false
            Me.columnAccountNoPurchaseDiscount.Caption = "Purchase Discount Account"
            Me.columnAccountNoPurchaseDiscount.MaxLength = 20
            Me.columnAccountNoRoundCent.AllowDBNull = false
            Me.columnAccountNoRoundCent.Caption = "Sales Round Cent Account"
            Me.columnAccountNoRoundCent.MaxLength = 20
            Me.columnAccountNoGainOnExchange.AllowDBNull = false
            Me.columnAccountNoGainOnExchange.Caption = "Gain on Exchange Account"
            Me.columnAccountNoGainOnExchange.MaxLength = 20
            Me.columnAccountNoLossOnExchange.AllowDBNull = false
            Me.columnAccountNoLossOnExchange.Caption = "Loss on Exchange Account"
            Me.columnAccountNoLossOnExchange.MaxLength = 20
            Me.columnAccountNoOtherBalance.AllowDBNull = false
            Me.columnAccountNoOtherBalance.Caption = "Other Balance Account"
            Me.columnAccountNoOtherBalance.MaxLength = 20
            Me.columnAccountNoSalesCashCollect.AllowDBNull = false
            Me.columnAccountNoSalesCashCollect.Caption = "Sales Cash Collect Account"
            Me.columnAccountNoSalesCashCollect.MaxLength = 20
            Me.columnAccountDescSales.Caption = "Sales Account Description"
            Me.columnAccountDescSales.MaxLength = 100
            Me.columnAccountDescSalesReturn.Caption = "Sales Return Account Description"
            Me.columnAccountDescSalesReturn.MaxLength = 100
            Me.columnAccountDescSalesTax.Caption = "Sales Tax Account Description"
            Me.columnAccountDescSalesTax.MaxLength = 100
            Me.columnAccountDescSalesDiscount.Caption = "Sales Discount Account Description"
            Me.columnAccountDescSalesDiscount.MaxLength = 100
            Me.columnAccountDescServiceCharge.Caption = "Service Charge Account Description"
            Me.columnAccountDescServiceCharge.MaxLength = 100
            Me.columnAccountDescBankCharge.Caption = "Bank Charge Account Description"
            Me.columnAccountDescBankCharge.MaxLength = 100
            Me.columnAccountDescPurchase.Caption = "Purchase Account Description"
            Me.columnAccountDescPurchase.MaxLength = 100
            Me.columnAccountDescPurchaseReturn.Caption = "Purchase Return Account Description"
            Me.columnAccountDescPurchaseReturn.MaxLength = 100
            Me.columnAccountDescPurchaseTax.Caption = "Purchase Tax Account Description"
            Me.columnAccountDescPurchaseTax.MaxLength = 100
            Me.columnAccountDescPurchaseDiscount.Caption = "Purchase Discount Account Description"
            Me.columnAccountDescPurchaseDiscount.MaxLength = 100
            Me.columnAccountDescRoundCent.Caption = "Sales Round Cent Account Description"
            Me.columnAccountDescRoundCent.MaxLength = 100
            Me.columnAccountDescOtherBalance.Caption = "Other Balance Account Description"
            Me.columnAccountDescOtherBalance.MaxLength = 100
            Me.columnAccountDescGainOnExchange.Caption = "Gain on Exchange Account Description"
            Me.columnAccountDescGainOnExchange.MaxLength = 100
            Me.columnAccountDescLossOnExchange.Caption = "Loss on Exchange Account Description"
            Me.columnAccountDescLossOnExchange.MaxLength = 100
            Me.columnAccountDescSalesCashCollect.Caption = "Sales Cash Collect Account Description"
            Me.columnAccountDescSalesCashCollect.MaxLength = 100
            Me.columnAcStockGLPostingID.AllowDBNull = false
            Me.columnAcStockGLPostingID.Caption = "Stock GL Posting ID"
            Me.columnAcStockGLPostingID.MaxLength = 20
            Me.columnAcStockGLPostingDesc.Caption = "Stock GL Posting Description"
            Me.columnAcStockGLPostingDesc.MaxLength = 100
            Me.columnAccountNoServiceChargeGST.AllowDBNull = false
            Me.columnAccountNoServiceChargeGST.Caption = "Service Charge GST Account"
            Me.columnAccountNoServiceChargeGST.MaxLength = 20
            Me.columnAccountDescServiceChargeGST.Caption = "Service Charge GST Account Description"
            Me.columnAccountDescServiceChargeGST.MaxLength = 100
            Me.columnAccountNoGSTDeposit.Caption = "GST Deposit Account"
            Me.columnAccountNoGSTDeposit.MaxLength = 20
            Me.columnAcTaxIDSupplyStandardRate.Caption = "GST Code Supply (Standard Rate)"
            Me.columnAcTaxIDSupplyStandardRate.MaxLength = 20
            Me.columnAcTaxIDSupplyZeroRate.Caption = "GST Code Supply (Zero Rate)"
            Me.columnAcTaxIDSupplyZeroRate.MaxLength = 20
            Me.columnAcTaxIDPurchaseStandardRate.Caption = "GST Code Purchase (Standard Rate)"
            Me.columnAcTaxIDPurchaseStandardRate.MaxLength = 20
            Me.columnAcTaxIDPurchaseZeroRate.Caption = "GST Code Purchase (Zero Rate)"
            Me.columnAcTaxIDPurchaseZeroRate.MaxLength = 20
            Me.columnAccountDescGSTDeposit.Caption = "GST Deposit Account Description"
            Me.columnAccountDescGSTDeposit.MaxLength = 100
            Me.columnAccountNoGSTInputControl.AllowDBNull = false
            Me.columnAccountNoGSTInputControl.Caption = "GST Input Control Account"
            Me.columnAccountNoGSTInputControl.MaxLength = 20
            Me.columnAccountNoGSTOutputControl.AllowDBNull = false
            Me.columnAccountNoGSTOutputControl.Caption = "GST Output Control Account"
            Me.columnAccountNoGSTOutputControl.MaxLength = 20
            Me.columnAccountDescGSTInputControl.Caption = "GST Input Control Account Description"
            Me.columnAccountDescGSTInputControl.MaxLength = 100
            Me.columnAccountDescGSTOutputControl.Caption = "GST Output Control Account Description"
            Me.columnAccountDescGSTOutputControl.MaxLength = 100
            Me.columnAccountNoTradeDebtorBadDebtControl.Caption = "Trade Debtor (Bad Debt) Control Account"
            Me.columnAccountNoTradeDebtorBadDebtControl.MaxLength = 20
            Me.columnAccountNoTradeCreditorBadDebtControl.Caption = "Trade Creditor (Bad Debt) Control Account"
            Me.columnAccountNoTradeCreditorBadDebtControl.MaxLength = 20
            Me.columnAccountNoBadDebt.Caption = "Bad Debt Account"
            Me.columnAccountNoBadDebt.MaxLength = 20
            Me.columnAccountDescTradeDebtorBadDebtControl.Caption = "Trade Debtor (Bad Debt) Control Account Description"
            Me.columnAccountDescTradeDebtorBadDebtControl.MaxLength = 100
            Me.columnAccountDescTradeCreditorBadDebtControl.Caption = "Trade Creditor (Bad Debt) Control Account Description"
            Me.columnAccountDescTradeCreditorBadDebtControl.MaxLength = 100
            Me.columnAccountDescBadDebt.Caption = "Bad Debt Account Description"
            Me.columnAccountDescBadDebt.MaxLength = 100
            Me.columnAccountNoGSTInputBadDebtControl.AllowDBNull = false
            Me.columnAccountNoGSTInputBadDebtControl.Caption = "GST Input (Bad Debt Relief) Control Account"
            Me.columnAccountNoGSTInputBadDebtControl.MaxLength = 20
            Me.columnAccountNoGSTOutputBadDebtControl.AllowDBNull = false
            Me.columnAccountNoGSTOutputBadDebtControl.Caption = "GST Output (Bad Debt Relief) Control Account"
            Me.columnAccountNoGSTOutputBadDebtControl.MaxLength = 20
            Me.columnAccountNoGSTReceivable.AllowDBNull = false
            Me.columnAccountNoGSTReceivable.Caption = "GST Receivable Account"
            Me.columnAccountNoGSTReceivable.MaxLength = 20
            Me.columnAccountNoGSTPayable.AllowDBNull = false
            Me.columnAccountNoGSTPayable.Caption = "GST Payable Account"
            Me.columnAccountNoGSTPayable.MaxLength = 20
            Me.columnAccountDescGSTInputBadDebtControl.Caption = "GST Input (Bad Debt Relief) Control Account Description"
            Me.columnAccountDescGSTInputBadDebtControl.MaxLength = 100
            Me.columnAccountDescGSTOutputBadDebtControl.Caption = "GST Output (Bad Debt Relief) Control Account Description"
            Me.columnAccountDescGSTOutputBadDebtControl.MaxLength = 100
            Me.columnAccountDescGSTReceivable.Caption = "GST Receivable Account Description"
            Me.columnAccountDescGSTReceivable.MaxLength = 100
            Me.columnAccountDescGSTPayable.Caption = "GST Payable Account Description"
            Me.columnAccountDescGSTPayable.MaxLength = 100
            Me.columnAcLocationIDTransit.AllowDBNull = false
            Me.columnAcLocationIDTransit.Caption = "Location ID (Transit)"
            Me.columnAcLocationIDTransit.MaxLength = 20
            Me.columnAcLocationDescTransit.Caption = "Location Description (Transit)"
            Me.columnAcLocationDescTransit.MaxLength = 100
            Me.columnAccountNoPurchaseRoundCent.Caption = "Purchase Round Cent Account"
            Me.columnAccountNoPurchaseRoundCent.MaxLength = 20
            Me.columnAccountDescPurchaseRoundCent.Caption = "Purchase Round Cent Account Description"
            Me.columnAccountDescPurchaseRoundCent.MaxLength = 100
            Me.columnAccountNoGiftRuleGST.Caption = "Gift Rule Account"
            Me.columnAccountNoGiftRuleGST.MaxLength = 20
            Me.columnAccountDescGiftRuleGST.Caption = "Gift Rule Account Description"
            Me.columnAccountDescGiftRuleGST.MaxLength = 100
            Me.columnAccountNoDeferredGSTInput.Caption = "Deferred GST Input Account"
            Me.columnAccountNoDeferredGSTInput.MaxLength = 20
            Me.columnAccountDescDeferredGSTInput.Caption = "Deferred GST Input Account Description"
            Me.columnAccountDescDeferredGSTInput.MaxLength = 100
            Me.columnIsForceAcknowledgeCashSales.AllowDBNull = false
            Me.columnIsForceAcknowledgeCashSales.Caption = "Is Force Acknowledge Cash Sales"
            Me.columnIsForceAcknowledgeCashSales.MaxLength = 1
            Me.columnStockCostIsDeferredCalculate.Caption = "Is Deferred Calculate Stock Cost"
            Me.columnStockCostIsDeferredCalculate.DefaultValue = "N"
            Me.columnStockCostIsDeferredCalculate.MaxLength = 1
            Me.columnStockCostDeferredCalculateMethod.Caption = "Stock Cost Deferred Calculate Method"
            Me.columnStockCostDeferredCalculateMethod.DefaultValue = "AUTO"
            Me.columnEnablePrefetchRecord.DefaultValue = "N"
            Me.columnEnablePrefetchRecord.MaxLength = 1
            Me.columnPrefetchRecordCount.DefaultValue = CType(100,Integer)
            Me.columnGSTCountryID.AllowDBNull = false
            Me.columnGSTCountryID.Caption = "GST Country ID"
            Me.columnGSTCountryID.DefaultValue = "MYS"
            Me.columnGSTCountryID.MaxLength = 20
            Me.columnGSTBadDebtReliefClaimableMonths.AllowDBNull = false
            Me.columnGSTBadDebtReliefClaimableMonths.Caption = "GST Bad Debt Relief Claimable Months"
            Me.columnGSTEnabledDeliveryOrderRules.AllowDBNull = false
            Me.columnGSTEnabledDeliveryOrderRules.Caption = "GST Enabled Delivery Order Rules"
            Me.columnGSTEnabledDeliveryOrderRules.DefaultValue = "Y"
            Me.columnGSTEnabledDeliveryOrderRules.MaxLength = 1
            Me.columnAccountNoGSTExpenses.Caption = "GST Expenses Account"
            Me.columnAccountNoGSTExpenses.MaxLength = 20
            Me.columnAccountDescGSTExpenses.Caption = "GST Expenses Account Description"
            Me.columnAccountDescGSTExpenses.MaxLength = 100
            Me.columnAcTaxIDBankCharge.AllowDBNull = false
            Me.columnAcTaxIDBankCharge.Caption = "GST Code (Bank Charge)"
            Me.columnAcTaxIDBankCharge.MaxLength = 20
            Me.columnShowBusinessStartupWizardOnStartup.AllowDBNull = false
            Me.columnShowBusinessStartupWizardOnStartup.Caption = "Show Business Startup WizardOn Startup"
            Me.columnShowBusinessStartupWizardOnStartup.MaxLength = 1
            Me.columnEnableStockControlByPurchaseGroup.AllowDBNull = false
            Me.columnEnableStockControlByPurchaseGroup.Caption = "Enable Stock Control By Purchase Group"
            Me.columnEnableStockControlByPurchaseGroup.MaxLength = 1
            Me.columnEnableStockControlBySKU.AllowDBNull = false
            Me.columnEnableStockControlBySKU.Caption = "Enable Stock Control By SKU"
            Me.columnEnableStockControlBySKU.MaxLength = 1
            Me.columnAcTaxIDRealizedGainLoss.Caption = "GST Code (Realized Gain/Loss)"
            Me.columnAccountNoGSTNoClaimedExpenses.Caption = "GST Expenses (No Claimed) Account"
            Me.columnAccountNoGSTNoClaimedExpenses.MaxLength = 20
            Me.columnAccountDescGSTNoClaimedExpenses.Caption = "GST Expenses Account (No Claimed)"
            Me.columnAccountDescGSTNoClaimedExpenses.MaxLength = 100
            Me.columnEnableLocationControl.Caption = "Enable Location Control"
            Me.columnEnableLocationControl.DefaultValue = "N"
            Me.columnIsShowNumberingForStartMenu.Caption = "Is Show Numbering For Start Menu"
            Me.columnIsShowNumberingForStartMenu.DefaultValue = "Y"
            Me.columnIsShowNumberingForStartMenu.MaxLength = 1
            Me.columnSystemMenuOptions.Caption = "System Menu Options"
            Me.columnSystemMenuOptions.MaxLength = 20
            Me.columnCustomerDefaultPrice.Caption = "Customer Default Price"
            Me.columnCustomerDefaultPrice.MaxLength = 20
            Me.columnIsEnabledBatchPostingPOSCashSales.Caption = "Enabled Batch Posting for POS Cash Sales"
            Me.columnIsEnabledBatchPostingPOSCashSales.DefaultValue = "N"
            Me.columnIsEnabledBatchPostingPOSCashSales.MaxLength = 1
            Me.columnCostValue.Caption = "Cost Value"
            Me.columnCostValue.MaxLength = 11
            Me.columnCostCode.Caption = "Cost Code"
            Me.columnCostCode.MaxLength = 11
            Me.columnEnableAuditTrail.DefaultValue = "N"
            Me.columnEnableAuditTrail.MaxLength = 1
            Me.columnStockPriceMarkupOption.DefaultValue = "NONE"
            Me.columnStockPriceMarkupOption.MaxLength = 20
            Me.columnAcStockUOMIDDimension.AllowDBNull = false
            Me.columnAcStockUOMIDDimension.MaxLength = 20
            Me.columnAcStockUOMIDWeight.AllowDBNull = false
            Me.columnAcStockUOMIDWeight.MaxLength = 20
            Me.columnAcStockUOMIDWeighingType.AllowDBNull = false
            Me.columnAcStockUOMIDWeighingType.MaxLength = 20
            Me.columnAcStockUOMIDDimensionDesc.MaxLength = 100
            Me.columnAcStockUOMIDWeightDesc.MaxLength = 100
            Me.columnAcStockUOMIDWeighingTypeDesc.MaxLength = 100
            Me.columnAutoCheckNewVersionOption.AllowDBNull = false
            Me.columnAutoCheckNewVersionOption.DefaultValue = "Every 7 Days"
            Me.columnAutoCheckNewVersionOption.MaxLength = 20
            Me.columnIsNotifyForNewVersion.AllowDBNull = false
            Me.columnIsNotifyForNewVersion.DefaultValue = "N"
            Me.columnIsNotifyForNewVersion.MaxLength = 1
            Me.columnIsNotifyForNewBuild.AllowDBNull = false
            Me.columnIsNotifyForNewBuild.DefaultValue = "N"
            Me.columnIsNotifyForNewBuild.MaxLength = 1
            Me.columnIsNotifyForNewHotfix.AllowDBNull = false
            Me.columnIsNotifyForNewHotfix.DefaultValue = "Y"
            Me.columnIsNotifyForNewHotfix.MaxLength = 1
            Me.columnNewVersionNotifyOption.AllowDBNull = false
            Me.columnNewVersionNotifyOption.DefaultValue = "Next Login"
            Me.columnNewVersionNotifyOption.MaxLength = 20
            Me.columnIsAllowedPerformUpgrade.AllowDBNull = false
            Me.columnIsAllowedPerformUpgrade.DefaultValue = "N"
            Me.columnIsAllowedPerformUpgrade.MaxLength = 1
            Me.columnIsAllowedPerformUpdate.AllowDBNull = false
            Me.columnIsAllowedPerformUpdate.DefaultValue = "Y"
            Me.columnIsAllowedPerformUpdate.MaxLength = 1
            Me.columnIsAllowedPerformHotfix.AllowDBNull = false
            Me.columnIsAllowedPerformHotfix.DefaultValue = "Y"
            Me.columnIsAllowedPerformHotfix.MaxLength = 1
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Enable Service Tax"
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnSVTEffectiveFromDate.AllowDBNull = false
            Me.columnSVTEffectiveFromDate.Caption = "Service Tax Effective Date"
            Me.columnSVTEffectiveToDate.AllowDBNull = false
            Me.columnSVTEffectiveToDate.Caption = "Service Tax Effective To Date"
            Me.columnSVTFillingFrequency.AllowDBNull = false
            Me.columnSVTFillingFrequency.Caption = "Service Tax Filling Frequency"
            Me.columnAcTaxIDServiceChargeSVT.AllowDBNull = false
            Me.columnAcTaxIDServiceChargeSVT.MaxLength = 20
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Enable Sales Tax"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnSLTEffectiveFromDate.AllowDBNull = false
            Me.columnSLTEffectiveFromDate.Caption = "Sales Tax Effective From Date"
            Me.columnSLTEffectiveToDate.AllowDBNull = false
            Me.columnSLTEffectiveToDate.Caption = "Sales Tax Effective To Date"
            Me.columnSLTFillingFrequency.AllowDBNull = false
            Me.columnSLTFillingFrequency.Caption = "Sales Tax Filling Frequency"
            Me.columnGSTEffectiveToDate.AllowDBNull = false
            Me.columnGSTEffectiveToDate.Caption = "GST Effective To Date"
            Me.columnAcTaxIDSupplySST.AllowDBNull = false
            Me.columnAcTaxIDSupplySST.MaxLength = 20
            Me.columnAccountNoSVTOutputControl.AllowDBNull = false
            Me.columnAccountNoSVTOutputControl.Caption = "Account No Service Tax Output Control"
            Me.columnAccountNoSVTOutputControl.MaxLength = 20
            Me.columnAccountNoSLTOutputControl.AllowDBNull = false
            Me.columnAccountNoSLTOutputControl.Caption = "Account No Sales Tax Output Control"
            Me.columnAccountNoSLTOutputControl.MaxLength = 20
            Me.columnAccountNoServiceChargeSVT.AllowDBNull = false
            Me.columnAccountNoServiceChargeSVT.Caption = "Account No Service Charge Service Tax"
            Me.columnAccountNoServiceChargeSVT.MaxLength = 20
            Me.columnAccountNoSVTPayable.AllowDBNull = false
            Me.columnAccountNoSVTPayable.Caption = "Account No Service Tax Payable"
            Me.columnAccountNoSVTPayable.MaxLength = 20
            Me.columnAccountNoSVTReceivable.AllowDBNull = false
            Me.columnAccountNoSVTReceivable.Caption = "Account No Service Tax Receivable"
            Me.columnAccountNoSVTReceivable.MaxLength = 20
            Me.columnAccountNoSLTPayable.AllowDBNull = false
            Me.columnAccountNoSLTPayable.Caption = "Account No Sales Tax Payable"
            Me.columnAccountNoSLTPayable.MaxLength = 20
            Me.columnAccountNoSLTReceivable.AllowDBNull = false
            Me.columnAccountNoSLTReceivable.Caption = "Account No Sales Tax Receivable"
            Me.columnAccountNoSLTReceivable.MaxLength = 20
            Me.columnAccountDescSVTOutputControl.MaxLength = 100
            Me.columnAccountDescSLTOutputControl.MaxLength = 100
            Me.columnAccountDescSVTReceivable.MaxLength = 100
            Me.columnAccountDescSVTPayable.MaxLength = 100
            Me.columnAccountDescSLTReceivable.MaxLength = 100
            Me.columnAccountDescSLTPayable.MaxLength = 100
            Me.columnAccountDescServiceChargeSVT.MaxLength = 100
            Me.columnIsPriceSSTExclusive.Caption = "Price Exclusive SST"
            Me.columnIsPriceSSTExclusive.MaxLength = 1
            Me.columnIsNotAllowedChangeQtyDetailInStockTransfer.AllowDBNull = false
            Me.columnIsNotAllowedChangeQtyDetailInStockTransfer.MaxLength = 1
            Me.columnAcTaxIDPurchaseSST.AllowDBNull = false
            Me.columnAcTaxIDPurchaseSST.MaxLength = 20
            Me.columnAccountNoSVTOutputControlPending.AllowDBNull = false
            Me.columnAccountNoSVTOutputControlPending.Caption = "Account No Service Tax Output Control Pending"
            Me.columnAccountNoSVTOutputControlPending.MaxLength = 20
            Me.columnAccountDescSVTOutputControlPending.MaxLength = 100
            Me.columnStockCostAverageNonCostInputMethod.AllowDBNull = false
            Me.columnStockCostAverageNonCostInputMethod.Caption = "Weighted Average Non Cost Input Method"
            Me.columnStockCostAverageNonCostInputMethod.MaxLength = 20
            Me.columnStockCostAverageCostTypeFirstEntryOfTheDay.AllowDBNull = false
            Me.columnStockCostAverageCostTypeFirstEntryOfTheDay.Caption = "Weighted Average Cost Type Document First Entry"
            Me.columnStockCostAverageCostTypeFirstEntryOfTheDay.MaxLength = 1
            Me.columnIsEnableImportLock.Caption = "Enable Import Lock"
            Me.columnIsEnableImportLock.MaxLength = 1
            Me.columnIsEnableDocumentSearchHistory.AllowDBNull = false
            Me.columnIsEnableDocumentSearchHistory.Caption = "Enable Document Search History Logging"
            Me.columnIsEnableDocumentSearchHistory.DefaultValue = "N"
            Me.columnIsEnableDocumentSearchHistory.MaxLength = 1
            Me.columnIsEnablePrintControlPurchaseOrder.AllowDBNull = false
            Me.columnIsEnablePrintControlPurchaseOrder.Caption = "Enable Print Control for Purchase Order"
            Me.columnIsEnablePrintControlPurchaseOrder.DefaultValue = "N"
            Me.columnIsEnablePrintControlPurchaseOrder.MaxLength = 1
            Me.columnIBankEffectiveDate.AllowDBNull = false
            Me.columnIBankEffectiveDate.Caption = "iBank Effective Date"
            Me.columnShoppe2GoVendor.AllowDBNull = false
            Me.columnShoppe2GoVendor.Caption = "Shoppe2Go Vendor"
            Me.columnShoppe2GoVendor.DefaultValue = "GVADO"
            Me.columnShoppe2GoVendor.MaxLength = 20
            Me.columnEnableReportCustomQuery.AllowDBNull = false
            Me.columnEnableReportCustomQuery.Caption = "Enable Report Custom Query"
            Me.columnEnableReportCustomQuery.DefaultValue = "N"
            Me.columnEnableReportCustomQuery.MaxLength = 1
            Me.columnEnableSearchLimitControl.AllowDBNull = false
            Me.columnEnableSearchLimitControl.Caption = "Enable Search Limit Control"
            Me.columnEnableSearchLimitControl.DefaultValue = "N"
            Me.columnEnableSearchLimitControl.MaxLength = 1
            Me.columnSearchLimitControlCount.Caption = "Search Limit Control Count"
            Me.columnIsEnforcePasswordComplexityForPOSUser.AllowDBNull = false
            Me.columnIsEnforcePasswordComplexityForPOSUser.Caption = "Enforce Password Complexity Validation For POSUser"
            Me.columnIsEnforcePasswordComplexityForPOSUser.DefaultValue = "N"
            Me.columnIsEnforcePasswordComplexityForPOSUser.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnSellForPOS.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnSellForPOS.Caption = "Enable Quantity Alert Level On Sell For POS"
            Me.columnIsEnableQuantityAlertLevelOnSellForPOS.DefaultValue = "N"
            Me.columnIsEnableQuantityAlertLevelOnSellForPOS.MaxLength = 1
            Me.columnQuantityAlertLevelOnSellMethodForPOS.AllowDBNull = false
            Me.columnQuantityAlertLevelOnSellMethodForPOS.Caption = "Quantity Alert Level On Sell Method For POS"
            Me.columnQuantityAlertLevelOnSellMethodForPOS.DefaultValue = "COMPANY"
            Me.columnQuantityAlertLevelOnSellMethodForPOS.MaxLength = 10
            Me.columnEnableReportEmailSchedule.AllowDBNull = false
            Me.columnEnableReportEmailSchedule.Caption = "Enable Report Email Schedule"
            Me.columnEnableReportEmailSchedule.DefaultValue = "N"
            Me.columnEnableReportEmailSchedule.MaxLength = 1
            Me.columnEnableReportBatchFileExport.AllowDBNull = false
            Me.columnEnableReportBatchFileExport.Caption = "Enable Report Batch File Export"
            Me.columnEnableReportBatchFileExport.DefaultValue = "N"
            Me.columnEnableReportBatchFileExport.MaxLength = 1
            Me.columnEnableStockExtraField.AllowDBNull = false
            Me.columnEnableStockExtraField.Caption = "Enable Stock Extra Field"
            Me.columnEnableStockExtraField.DefaultValue = "N"
            Me.columnEnableStockExtraField.MaxLength = 1
            Me.columnEnablePurchaseRequestPostingInStockTransit.AllowDBNull = false
            Me.columnEnablePurchaseRequestPostingInStockTransit.Caption = "Enable Purchase Request Posting In StockTransit"
            Me.columnEnablePurchaseRequestPostingInStockTransit.DefaultValue = "N"
            Me.columnEnablePurchaseRequestPostingInStockTransit.MaxLength = 1
            Me.columnIsStockAutoGenerateStockID.AllowDBNull = false
            Me.columnIsStockAutoGenerateStockID.Caption = "Is Stock Auto Generate Stock ID"
            Me.columnIsStockAutoGenerateStockID.DefaultValue = "N"
            Me.columnIsStockAutoGenerateStockID.MaxLength = 1
            Me.columnAutoGenerateStockIDPattern.Caption = "Auto Generate StockID Pattern"
            Me.columnAutoGenerateStockIDPattern.MaxLength = 100
            Me.columnIsEnableCloseCounterMessageOnPOSLogout.AllowDBNull = false
            Me.columnIsEnableCloseCounterMessageOnPOSLogout.Caption = "Is Enable Close Counter Message On POSLogout"
            Me.columnIsEnableCloseCounterMessageOnPOSLogout.DefaultValue = "N"
            Me.columnIsEnableCloseCounterMessageOnPOSLogout.MaxLength = 1
            Me.columnPriceCode.AllowDBNull = false
            Me.columnPriceCode.Caption = "Price Code"
            Me.columnPriceCode.DefaultValue = "1"
            Me.columnPriceCode.MaxLength = 1
            Me.columnIsEnablePOSNewMemberInputMemberNumber.AllowDBNull = false
            Me.columnIsEnablePOSNewMemberInputMemberNumber.Caption = "Enable POS New Member Input Member Number"
            Me.columnIsEnablePOSNewMemberInputMemberNumber.DefaultValue = "Y"
            Me.columnIsEnablePOSNewMemberInputMemberNumber.MaxLength = 1
            Me.columnCustomerPopUpSearchIncludeMember.AllowDBNull = false
            Me.columnCustomerPopUpSearchIncludeMember.Caption = "Customer Pop Up Searching Include Member Records"
            Me.columnCustomerPopUpSearchIncludeMember.MaxLength = 1
            Me.columnIsDisAllowedSaveEmptyStockDoc.AllowDBNull = false
            Me.columnIsDisAllowedSaveEmptyStockDoc.Caption = "Enable disallow save document with empty Stock"
            Me.columnIsDisAllowedSaveEmptyStockDoc.MaxLength = 1
            Me.columnIsEnableCreditLimitAndTermForSalesOrder.AllowDBNull = false
            Me.columnIsEnableCreditLimitAndTermForSalesOrder.Caption = "Enable Credit Limit and Credit Term for Sales Order"
            Me.columnIsEnableCreditLimitAndTermForSalesOrder.MaxLength = 1
            Me.columnIsEnableItemAccumulationForPOS.AllowDBNull = false
            Me.columnIsEnableItemAccumulationForPOS.Caption = "Enable Item Accumulation For POS"
            Me.columnIsEnableItemAccumulationForPOS.MaxLength = 1
            Me.columnWhatsappMethod.MaxLength = 20
            Me.columnIsEnablePosEReceipt.AllowDBNull = false
            Me.columnIsEnablePosEReceipt.MaxLength = 1
            Me.columnEnableCustomerLocationControl.Caption = "Enable Customer Location Control"
            Me.columnEnableCustomerLocationControl.DefaultValue = "N"
            Me.columnEnableCustomerLocationControl.MaxLength = 1
            Me.columnIsEnableWhatsappReportSchedule.MaxLength = 1
            Me.columnIsEnablePOSSalesmanCustomerStockBind.Caption = "Enable POS Salesman Customer Stock Bind"
            Me.columnIsEnablePOSSalesmanCustomerStockBind.DefaultValue = "N"
            Me.columnIsEnablePOSSalesmanCustomerStockBind.MaxLength = 1
            Me.columnIsEnableEInvoiceMYS.AllowDBNull = false
            Me.columnIsEnableEInvoiceMYS.Caption = "Is Enable EInvoice (MYS)"
            Me.columnIsEnableEInvoiceMYS.DefaultValue = "N"
            Me.columnIsEnableEInvoiceMYS.MaxLength = 1
            Me.columnEInvoiceMYSEffectiveFromDate.AllowDBNull = false
            Me.columnEInvoiceMYSEffectiveFromDate.Caption = "E-Invoice (MYS) Effective From Date"
            Me.columnEInvoiceMYSEffectiveToDate.AllowDBNull = false
            Me.columnEInvoiceMYSEffectiveToDate.Caption = "E-Invoice (MYS) Effective To Date"
            Me.columnEInvoiceMYSProcessFrequency.AllowDBNull = false
            Me.columnEInvoiceMYSProcessFrequency.Caption = "E-Invoice (MYS) Process Frequency"
            Me.columnEInvoiceMYSProcessFrequency.DefaultValue = CType(1,Integer)
            Me.columnEInvoiceMYSConsolidateByDaysAfterMonth.AllowDBNull = false
            Me.columnEInvoiceMYSConsolidateByDaysAfterMonth.Caption = "E-Invoice (MYS) Consolidate By Days After Month"
            Me.columnEInvoiceMYSConsolidateByDaysAfterMonth.DefaultValue = CType(3,Integer)
            Me.columnCentRoundOptionCusRefundNote.DefaultValue = "Disabled"
            Me.columnCentRoundOptionCusRefundNote.MaxLength = 10
            Me.columnEnableSearchLimitControlCustomer.AllowDBNull = false
            Me.columnEnableSearchLimitControlCustomer.Caption = "Enable Search Limit Control Customer"
            Me.columnEnableSearchLimitControlCustomer.MaxLength = 1
            Me.columnSearchLimitControlCountCustomer.AllowDBNull = false
            Me.columnSearchLimitControlCountCustomer.Caption = "Search Limit Control Count Customer"
            Me.columnEnableSearchLimitControlStock.AllowDBNull = false
            Me.columnEnableSearchLimitControlStock.Caption = "Enable Search Limit Control Stock"
            Me.columnEnableSearchLimitControlStock.MaxLength = 1
            Me.columnSearchLimitControlCountStock.Caption = "Search Limit Control Count Stock"
            Me.columnEnableSearchLimitControlSupplier.AllowDBNull = false
            Me.columnEnableSearchLimitControlSupplier.Caption = "Enable Search Limit Control Supplier"
            Me.columnEnableSearchLimitControlSupplier.MaxLength = 1
            Me.columnSearchLimitControlCountSupplier.AllowDBNull = false
            Me.columnSearchLimitControlCountSupplier.Caption = "Search Limit Control Count Supplier"
            Me.columnCostAdvanceCalculationMethod.AllowDBNull = false
            Me.columnCostAdvanceCalculationMethod.Caption = "Advance Cost Calculation Method"
            Me.columnCostAdvanceCalculationMethod.MaxLength = 20
            Me.columnAcStockUOMIDVolume.AllowDBNull = false
            Me.columnAcStockUOMIDVolume.Caption = "Volume UOM ID"
            Me.columnAcStockUOMIDVolume.MaxLength = 20
            Me.columnAcStockUOMIDVolumeDesc.Caption = "Volume UOM Description"
            Me.columnAcStockUOMIDVolumeDesc.MaxLength = 100
            Me.columnAcStockIDMRRental.Caption = "Meter Rental Stock ID"
            Me.columnAcStockIDMRRental.MaxLength = 40
            Me.columnAcStockUOMIDMRRental.Caption = "Meter Rental UOM ID"
            Me.columnAcStockUOMIDMRRental.MaxLength = 20
            Me.columnAcStockIDMRMinimumCharge.Caption = "Meter Minimum Charge Stock ID"
            Me.columnAcStockIDMRMinimumCharge.MaxLength = 40
            Me.columnAcStockUOMIDMRMinimumCharge.Caption = "Meter Minimum Charge UOM ID"
            Me.columnAcStockUOMIDMRMinimumCharge.MaxLength = 20
            Me.columnQuantityAlertLevelOnSellBalanceTypeForPOS.AllowDBNull = false
            Me.columnQuantityAlertLevelOnSellBalanceTypeForPOS.Caption = "Quantity Alert Level On Sell Balance Type For POS"
            Me.columnQuantityAlertLevelOnSellBalanceTypeForPOS.MaxLength = 20
            Me.columnIsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS.Caption = "Is Enable Quantity Alert Level On Sell Offline Allow Sales For POS"
            Me.columnIsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS.MaxLength = 1
            Me.columnIsEnableWorkshop.AllowDBNull = false
            Me.columnIsEnableWorkshop.Caption = "Is Enable Workshop"
            Me.columnIsEnableWorkshop.DefaultValue = "N"
            Me.columnIsEnableWorkshop.MaxLength = 1
            Me.columnAcWSVehicleModelID.Caption = "Default Vehicle Model ID"
            Me.columnAcWSVehicleModelID.MaxLength = 100
            Me.columnAcWSMechanicID.Caption = "Default Workshop Mechanic ID"
            Me.columnAcWSMechanicID.MaxLength = 20
            Me.columnAcWSVehicleModelDesc.Caption = "Vehicle Model Desc."
            Me.columnAcWSVehicleModelDesc.MaxLength = 100
            Me.columnAcWSMechanicName.Caption = "Mechanic Name"
            Me.columnAcWSMechanicName.MaxLength = 100
            Me.columnAcStockIDTakeAwayCharge.Caption = "Take Away Charge Stock ID"
            Me.columnAcStockIDTakeAwayCharge.MaxLength = 40
            Me.columnAcStockUOMIDTakeAwayCharge.Caption = "Take Away Charge Stock UOM ID"
            Me.columnAcStockUOMIDTakeAwayCharge.MaxLength = 20
            Me.columnIsStockIDMandatoryForTran.AllowDBNull = false
            Me.columnIsStockIDMandatoryForTran.Caption = "Stock ID Mandatory For Transaction"
            Me.columnIsStockIDMandatoryForTran.DefaultValue = "N"
            Me.columnIsStockIDMandatoryForTran.MaxLength = 1
            Me.columnIsBlockEmptyStockFromQuotation.AllowDBNull = false
            Me.columnIsBlockEmptyStockFromQuotation.Caption = "Block Empty Stock From Quotation"
            Me.columnIsBlockEmptyStockFromQuotation.DefaultValue = "N"
            Me.columnIsBlockEmptyStockFromQuotation.MaxLength = 1
            Me.columnIsEnableReportFilterMultiSelectAdvanceSearch.AllowDBNull = false
            Me.columnIsEnableReportFilterMultiSelectAdvanceSearch.Caption = "Is Enable Report Filter Multi Select Advance Search"
            Me.columnIsEnableReportFilterMultiSelectAdvanceSearch.DefaultValue = "N"
            Me.columnIsEnableReportFilterMultiSelectAdvanceSearch.MaxLength = 1
            Me.columnEInvoiceMYSConsolidateMethod.AllowDBNull = false
            Me.columnEInvoiceMYSConsolidateMethod.Caption = "E-Invoice (MYS) Consolidate Method"
            Me.columnEInvoiceMYSConsolidateMethod.DefaultValue = "DAILY"
            Me.columnEInvoiceMYSConsolidateMethod.MaxLength = 20
            Me.columnEInvoiceMYSConsolidateByDocumentRecordPerBatch.AllowDBNull = false
            Me.columnEInvoiceMYSConsolidateByDocumentRecordPerBatch.Caption = "E-Invoice (MYS) Consolidate By Document Record Per Batch"
            Me.columnEInvoiceMYSConsolidateByDocumentRecordPerBatch.DefaultValue = CType(100,Integer)
            Me.columnIsEnableQuantityAlertLevelOnSellForSalesOrder.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnSellForSalesOrder.Caption = "Is Enable Stock Balance Alert in Sales Order"
            Me.columnIsEnableQuantityAlertLevelOnSellForSalesOrder.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnSellIncludePO.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnSellIncludePO.Caption = "Is Enable Stock Balance Alert to Include PO Quantity in Sales"
            Me.columnIsEnableQuantityAlertLevelOnSellIncludePO.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnSellIncludeSO.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnSellIncludeSO.Caption = "Is Enable Stock Balance Alert to Include SO Quantity in Sales"
            Me.columnIsEnableQuantityAlertLevelOnSellIncludeSO.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludePO.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludePO.Caption = "Is Enable Stock Balance Alert to Include PO Quantity in Purchase"
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludePO.MaxLength = 1
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludeSO.AllowDBNull = false
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludeSO.Caption = "Is Enable Stock Balance Alert to Include SO Quantity in Purchase"
            Me.columnIsEnableQuantityAlertLevelOnPurchaseIncludeSO.MaxLength = 1
            Me.columnQuantityAlertLevelOnSellPOMethod.AllowDBNull = false
            Me.columnQuantityAlertLevelOnSellPOMethod.Caption = "Stock Balance Alert Sales PO Method"
            Me.columnQuantityAlertLevelOnSellPOMethod.MaxLength = 20
            Me.columnQuantityAlertLevelOnPurchaseSOMethod.AllowDBNull = false
            Me.columnQuantityAlertLevelOnPurchaseSOMethod.Caption = "Stock Balance Alert Purchase SO Method"
            Me.columnQuantityAlertLevelOnPurchaseSOMethod.MaxLength = 20
            Me.columnIsEnableRHBDuitNowIntegration.AllowDBNull = false
            Me.columnIsEnableRHBDuitNowIntegration.Caption = "Is Enable RHB DuitNow Integration"
            Me.columnIsEnableRHBDuitNowIntegration.DefaultValue = "N"
            Me.columnIsEnableRHBDuitNowIntegration.MaxLength = 1
            Me.columnAccountGainAndLossDateMethod.AllowDBNull = false
            Me.columnAccountGainAndLossDateMethod.Caption = "Gain And Loss Account Posting Date Method"
            Me.columnAccountGainAndLossDateMethod.MaxLength = 20
            Me.columnIsEnableStockControlByStockDepartment.AllowDBNull = false
            Me.columnIsEnableStockControlByStockDepartment.Caption = "Enable Stock Control By Stock Department"
            Me.columnIsEnableStockControlByStockDepartment.DefaultValue = "N"
            Me.columnIsEnableStockControlByStockDepartment.MaxLength = 1
            Me.columnAcStockDepartmentID.AllowDBNull = false
            Me.columnAcStockDepartmentID.Caption = "Stock Department ID"
            Me.columnAcStockDepartmentID.MaxLength = 100
            Me.columnAcStockDepartmentDesc.Caption = "Stock Department Description"
            Me.columnAcStockDepartmentDesc.MaxLength = 100
            Me.columnIsEnableBatchBarcodeSeparate.AllowDBNull = false
            Me.columnIsEnableBatchBarcodeSeparate.Caption = "Enable Batch Barcode Separate"
            Me.columnIsEnableBatchBarcodeSeparate.MaxLength = 1
            Me.columnBatchBarcodeSeparator.AllowDBNull = false
            Me.columnBatchBarcodeSeparator.Caption = "Batch Barcode Separator"
            Me.columnBatchBarcodeSeparator.MaxLength = 1
            Me.columnIsEnableAutoNumberMemberCodeForPOS.AllowDBNull = false
            Me.columnIsEnableAutoNumberMemberCodeForPOS.MaxLength = 1
            Me.columnIsEnablePeppol.AllowDBNull = false
            Me.columnIsEnablePeppol.Caption = "Is Enable Peppol"
            Me.columnIsEnablePeppol.DefaultValue = "N"
            Me.columnIsEnablePeppol.MaxLength = 1
            Me.columnIsEnableMRAPINotification.AllowDBNull = false
            Me.columnIsEnableMRAPINotification.Caption = "Is Enable MR API Notification"
            Me.columnIsEnableMRAPINotification.DefaultValue = "N"
            Me.columnIsEnableMRAPINotification.MaxLength = 1
            Me.columnIsEnableEInvoiceMYSThresholdMandatory.Caption = "Enable E-Invoice Threshold Mandatory"
            Me.columnIsEnableEInvoiceMYSThresholdMandatory.DefaultValue = "N"
            Me.columnIsEnableEInvoiceMYSThresholdMandatory.MaxLength = 1
            Me.columnEInvoiceMYSThresholdMandatoryEffectiveDate.Caption = "E-Invoice MYS Threshold Mandatory Effective Date"
            Me.columnEInvoiceMYSThresholdMandatoryEffectiveDate.DefaultValue = CType(columnEInvoiceMYSThresholdMandatoryEffectiveDate_defaultValue,Date)
            Me.columnEInvoiceMYSThresholdMandatory.Caption = "E-Invoice MYS Threshold (RM)"
            Me.columnEInvoiceMYSThresholdMandatory.DefaultValue = CType(10000,Decimal)
            Me.columnAcPeppolSubmissionType.AllowDBNull = false
            Me.columnAcPeppolSubmissionType.DefaultValue = "Peppol Only"
            Me.columnAcPeppolSubmissionType.MaxLength = 20
            Me.columnIsEnableGrossProfitCalculation.AllowDBNull = false
            Me.columnIsEnableGrossProfitCalculation.Caption = "Is Enable Gross Profit Calculation"
            Me.columnIsEnableGrossProfitCalculation.DefaultValue = "Y"
            Me.columnIsEnableGrossProfitCalculation.MaxLength = 1
            Me.columnIsEnableSalesTrendCalculation.AllowDBNull = false
            Me.columnIsEnableSalesTrendCalculation.Caption = "Is Enable Sales Trend Calculation"
            Me.columnIsEnableSalesTrendCalculation.DefaultValue = "Y"
            Me.columnIsEnableSalesTrendCalculation.MaxLength = 1
            Me.columnIsEnableCalteVanMemberForPOS.Caption = "Enable CalteVan Member for POS"
            Me.columnIsEnableCalteVanMemberForPOS.MaxLength = 1
            Me.columnIsEnableAlertWhenDuplicateStockID.Caption = "Enable Alert When Duplicate Stock ID"
            Me.columnIsEnableAlertWhenDuplicateStockID.MaxLength = 1
            Me.columnAcEInvoiceItemClassificationID.Caption = "EInvoice Item Classification ID"
            Me.columnAcEInvoiceItemClassificationID.MaxLength = 20
            Me.columnAcEInvoiceItemTaxTypeID.Caption = "EInvoice Item Tax Type ID"
            Me.columnAcEInvoiceItemTaxTypeID.MaxLength = 20
            Me.columnAcEInvoiceItemClassificationDesc.Caption = "EInvoice Item Classification Desc"
            Me.columnAcEInvoiceItemTaxTypeDesc.Caption = "EInvoice Item Tax Type Desc"
            Me.columnCostCalculationMethod.Caption = "Cost Calculation Method"
            Me.columnIsPostNonTradeAccountDetails.AllowDBNull = false
            Me.columnIsPostNonTradeAccountDetails.DefaultValue = "N"
            Me.columnIsPostNonTradeAccountDetails.MaxLength = 1
            Me.columnSalesTrendCalculationPOMethod.AllowDBNull = false
            Me.columnSalesTrendCalculationPOMethod.Caption = "Sales Trend Calculation PO Method"
            Me.columnSalesTrendCalculationPOMethod.MaxLength = 20
            Me.columnPromotionPriorityMode.AllowDBNull = false
            Me.columnPromotionPriorityMode.DefaultValue = "N"
            Me.columnPromotionPriorityMode.MaxLength = 1
            Me.columnSupplierDefaultPrice.Caption = "Supplier Default Price"
            Me.columnSupplierDefaultPrice.MaxLength = 20
            Me.columnSalesOrderImportDefaultPrice.Caption = "Sales Order Import Default Price"
            Me.columnSalesOrderImportDefaultPrice.MaxLength = 20
            Me.columnPOItemSellingPriceMethod.Caption = "PO Selling Price Method"
            Me.columnPOItemSellingPriceMethod.MaxLength = 20
            Me.columnIsAllowPartialImportSalesOrderWithDeposit.Caption = "Allow Partial Import For Sales Order With Deposit"
            Me.columnIsAllowPartialImportSalesOrderWithDeposit.MaxLength = 1
            Me.columnDepositAllocationMethodForPartialImport.Caption = "Deposit Allocation Method If Partial Import"
            Me.columnDepositAllocationMethodForPartialImport.MaxLength = 20
        End Sub
        
    End Class
    
End Class

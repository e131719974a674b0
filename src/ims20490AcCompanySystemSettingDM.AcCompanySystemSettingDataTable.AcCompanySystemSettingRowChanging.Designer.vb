Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcCompanySystemSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCompanySystemSettingRow)
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnEnableNews As Global.System.Data.DataColumn
        
        Private columnNewsScrollSpeed As Global.System.Data.DataColumn
        
        Private columnNewsRefreshRate As Global.System.Data.DataColumn
        
        Private columnNewsSeparator As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockColorID As Global.System.Data.DataColumn
        
        Private columnAcStockSizeID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcStockUOMDesc As Global.System.Data.DataColumn
        
        Private columnAcStockBrandDesc As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcStockGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockColorDesc As Global.System.Data.DataColumn
        
        Private columnAcStockSizeDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnGovernmentTax As Global.System.Data.DataColumn
        
        Private columnServiceTax As Global.System.Data.DataColumn
        
        Private columnSmartSQLPostingAction As Global.System.Data.DataColumn
        
        Private columnSmartSQLPostingMethod As Global.System.Data.DataColumn
        
        Private columnAcStockMatrixFormatID As Global.System.Data.DataColumn
        
        Private columnAcCostingMethodID As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeBrand As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeGroup As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeCategory As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeColor As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeSize As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeUDGroup1 As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeUDGroup2 As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeUDGroup3 As Global.System.Data.DataColumn
        
        Private columnIsStockDescription1IncludeStockArticleNo As Global.System.Data.DataColumn
        
        Private columnAcStockMatrixFormatDesc As Global.System.Data.DataColumn
        
        Private columnAcCostingMethodDesc As Global.System.Data.DataColumn
        
        Private columnIsStockAutoGenerateBarcode As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeDebtorControl As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeCreditorControl As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeDebtorControl As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeCreditorControl As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnIsEnableGst As Global.System.Data.DataColumn
        
        Private columnGstEffectiveDate As Global.System.Data.DataColumn
        
        Private columnIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnGstFillingFrequency As Global.System.Data.DataColumn
        
        Private columnAccountNoSales As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesReturn As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesTax As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoServiceCharge As Global.System.Data.DataColumn
        
        Private columnAccountNoBankCharge As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchase As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseReturn As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseTax As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoRoundCent As Global.System.Data.DataColumn
        
        Private columnAccountNoGainOnExchange As Global.System.Data.DataColumn
        
        Private columnAccountNoLossOnExchange As Global.System.Data.DataColumn
        
        Private columnAccountNoOtherBalance As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesCashCollect As Global.System.Data.DataColumn
        
        Private columnAccountDescSales As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesReturn As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesTax As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescServiceCharge As Global.System.Data.DataColumn
        
        Private columnAccountDescBankCharge As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchase As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseReturn As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseTax As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescRoundCent As Global.System.Data.DataColumn
        
        Private columnAccountDescOtherBalance As Global.System.Data.DataColumn
        
        Private columnAccountDescGainOnExchange As Global.System.Data.DataColumn
        
        Private columnAccountDescLossOnExchange As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesCashCollect As Global.System.Data.DataColumn
        
        Private columnAcStockGLPostingID As Global.System.Data.DataColumn
        
        Private columnAcStockGLPostingDesc As Global.System.Data.DataColumn
        
        Private columnAccountNoServiceChargeGST As Global.System.Data.DataColumn
        
        Private columnAccountDescServiceChargeGST As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTDeposit As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplyStandardRate As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplyZeroRate As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchaseStandardRate As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchaseZeroRate As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTDeposit As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTInputControl As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTOutputControl As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTInputControl As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTOutputControl As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeDebtorBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeCreditorBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountNoBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeDebtorBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeCreditorBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountDescBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTInputBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTOutputBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTReceivable As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTPayable As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTInputBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTOutputBadDebtControl As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTReceivable As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTPayable As Global.System.Data.DataColumn
        
        Private columnAcLocationIDTransit As Global.System.Data.DataColumn
        
        Private columnAcLocationDescTransit As Global.System.Data.DataColumn
        
        Private columnAccountNoPurchaseRoundCent As Global.System.Data.DataColumn
        
        Private columnAccountDescPurchaseRoundCent As Global.System.Data.DataColumn
        
        Private columnAccountNoGiftRuleGST As Global.System.Data.DataColumn
        
        Private columnAccountDescGiftRuleGST As Global.System.Data.DataColumn
        
        Private columnAccountNoDeferredGSTInput As Global.System.Data.DataColumn
        
        Private columnAccountDescDeferredGSTInput As Global.System.Data.DataColumn
        
        Private columnIsForceAcknowledgeCashSales As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusQuotation As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusSalesOrder As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusDeliveryOrder As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusDeliveryReturn As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusCashSales As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusInvoice As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusCreditNote As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusDebitNote As Global.System.Data.DataColumn
        
        Private columnStockCostIsDeferredCalculate As Global.System.Data.DataColumn
        
        Private columnStockCostDeferredCalculateMethod As Global.System.Data.DataColumn
        
        Private columnEnablePrefetchRecord As Global.System.Data.DataColumn
        
        Private columnPrefetchRecordCount As Global.System.Data.DataColumn
        
        Private columnGSTCountryID As Global.System.Data.DataColumn
        
        Private columnGSTBadDebtReliefClaimableMonths As Global.System.Data.DataColumn
        
        Private columnGSTEnabledDeliveryOrderRules As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTExpenses As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTExpenses As Global.System.Data.DataColumn
        
        Private columnAcTaxIDBankCharge As Global.System.Data.DataColumn
        
        Private columnShowBusinessStartupWizardOnStartup As Global.System.Data.DataColumn
        
        Private columnEnableStockControlByPurchaseGroup As Global.System.Data.DataColumn
        
        Private columnEnableStockControlBySKU As Global.System.Data.DataColumn
        
        Private columnAcTaxIDRealizedGainLoss As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTNoClaimedExpenses As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTNoClaimedExpenses As Global.System.Data.DataColumn
        
        Private columnEnableLocationControl As Global.System.Data.DataColumn
        
        Private columnIsShowNumberingForStartMenu As Global.System.Data.DataColumn
        
        Private columnSystemMenuOptions As Global.System.Data.DataColumn
        
        Private columnCustomerDefaultPrice As Global.System.Data.DataColumn
        
        Private columnIsEnabledBatchPostingPOSCashSales As Global.System.Data.DataColumn
        
        Private columnCostValue As Global.System.Data.DataColumn
        
        Private columnCostCode As Global.System.Data.DataColumn
        
        Private columnEnableAuditTrail As Global.System.Data.DataColumn
        
        Private columnStockPriceMarkupOption As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDDimension As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeight As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeighingType As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDDimensionDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeightDesc As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDWeighingTypeDesc As Global.System.Data.DataColumn
        
        Private columnAutoCheckNewVersionOption As Global.System.Data.DataColumn
        
        Private columnIsNotifyForNewVersion As Global.System.Data.DataColumn
        
        Private columnIsNotifyForNewBuild As Global.System.Data.DataColumn
        
        Private columnIsNotifyForNewHotfix As Global.System.Data.DataColumn
        
        Private columnNewVersionNotifyOption As Global.System.Data.DataColumn
        
        Private columnIsAllowedPerformUpgrade As Global.System.Data.DataColumn
        
        Private columnIsAllowedPerformUpdate As Global.System.Data.DataColumn
        
        Private columnIsAllowedPerformHotfix As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnSVTEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnSVTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnSVTFillingFrequency As Global.System.Data.DataColumn
        
        Private columnAcTaxIDServiceChargeSVT As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnSLTEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnSLTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnSLTFillingFrequency As Global.System.Data.DataColumn
        
        Private columnGSTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnAcTaxIDSupplySST As Global.System.Data.DataColumn
        
        Private columnAccountNoSVTOutputControl As Global.System.Data.DataColumn
        
        Private columnAccountNoSLTOutputControl As Global.System.Data.DataColumn
        
        Private columnAccountNoServiceChargeSVT As Global.System.Data.DataColumn
        
        Private columnAccountNoSVTPayable As Global.System.Data.DataColumn
        
        Private columnAccountNoSVTReceivable As Global.System.Data.DataColumn
        
        Private columnAccountNoSLTPayable As Global.System.Data.DataColumn
        
        Private columnAccountNoSLTReceivable As Global.System.Data.DataColumn
        
        Private columnAccountDescSVTOutputControl As Global.System.Data.DataColumn
        
        Private columnAccountDescSLTOutputControl As Global.System.Data.DataColumn
        
        Private columnAccountDescSVTReceivable As Global.System.Data.DataColumn
        
        Private columnAccountDescSVTPayable As Global.System.Data.DataColumn
        
        Private columnAccountDescSLTReceivable As Global.System.Data.DataColumn
        
        Private columnAccountDescSLTPayable As Global.System.Data.DataColumn
        
        Private columnAccountDescServiceChargeSVT As Global.System.Data.DataColumn
        
        Private columnIsPriceSSTExclusive As Global.System.Data.DataColumn
        
        Private columnIsNotAllowedChangeQtyDetailInStockTransfer As Global.System.Data.DataColumn
        
        Private columnAcTaxIDPurchaseSST As Global.System.Data.DataColumn
        
        Private columnAccountNoSVTOutputControlPending As Global.System.Data.DataColumn
        
        Private columnAccountDescSVTOutputControlPending As Global.System.Data.DataColumn
        
        Private columnStockCostAverageNonCostInputMethod As Global.System.Data.DataColumn
        
        Private columnStockCostAverageCostTypeFirstEntryOfTheDay As Global.System.Data.DataColumn
        
        Private columnIsEnableImportLock As Global.System.Data.DataColumn
        
        Private columnIsEnableDocumentSearchHistory As Global.System.Data.DataColumn
        
        Private columnIsEnablePrintControlPurchaseOrder As Global.System.Data.DataColumn
        
        Private columnIBankEffectiveDate As Global.System.Data.DataColumn
        
        Private columnShoppe2GoVendor As Global.System.Data.DataColumn
        
        Private columnEnableReportCustomQuery As Global.System.Data.DataColumn
        
        Private columnEnableSearchLimitControl As Global.System.Data.DataColumn
        
        Private columnSearchLimitControlCount As Global.System.Data.DataColumn
        
        Private columnIsEnforcePasswordComplexityForPOSUser As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSellForPOS As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnSellMethodForPOS As Global.System.Data.DataColumn
        
        Private columnEnableReportEmailSchedule As Global.System.Data.DataColumn
        
        Private columnEnableReportBatchFileExport As Global.System.Data.DataColumn
        
        Private columnEnableStockExtraField As Global.System.Data.DataColumn
        
        Private columnEnablePurchaseRequestPostingInStockTransit As Global.System.Data.DataColumn
        
        Private columnIsStockAutoGenerateStockID As Global.System.Data.DataColumn
        
        Private columnAutoGenerateStockIDPattern As Global.System.Data.DataColumn
        
        Private columnIsEnableCloseCounterMessageOnPOSLogout As Global.System.Data.DataColumn
        
        Private columnPriceCode As Global.System.Data.DataColumn
        
        Private columnIsEnablePOSNewMemberInputMemberNumber As Global.System.Data.DataColumn
        
        Private columnCustomerPopUpSearchIncludeMember As Global.System.Data.DataColumn
        
        Private columnIsDisAllowedSaveEmptyStockDoc As Global.System.Data.DataColumn
        
        Private columnIsEnableCreditLimitAndTermForSalesOrder As Global.System.Data.DataColumn
        
        Private columnIsEnableItemAccumulationForPOS As Global.System.Data.DataColumn
        
        Private columnWhatsappMethod As Global.System.Data.DataColumn
        
        Private columnIsEnablePosEReceipt As Global.System.Data.DataColumn
        
        Private columnEnableCustomerLocationControl As Global.System.Data.DataColumn
        
        Private columnIsEnableRFIDModuleForPOS As Global.System.Data.DataColumn
        
        Private columnRFIDModuleType As Global.System.Data.DataColumn
        
        Private columnIsEnableWhatsappReportSchedule As Global.System.Data.DataColumn
        
        Private columnIsEnablePOSSalesmanCustomerStockBind As Global.System.Data.DataColumn
        
        Private columnIsEnableEInvoiceMYS As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSProcessFrequency As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSConsolidateByDaysAfterMonth As Global.System.Data.DataColumn
        
        Private columnCentRoundOptionCusRefundNote As Global.System.Data.DataColumn
        
        Private columnEnableSearchLimitControlCustomer As Global.System.Data.DataColumn
        
        Private columnSearchLimitControlCountCustomer As Global.System.Data.DataColumn
        
        Private columnEnableSearchLimitControlStock As Global.System.Data.DataColumn
        
        Private columnSearchLimitControlCountStock As Global.System.Data.DataColumn
        
        Private columnEnableSearchLimitControlSupplier As Global.System.Data.DataColumn
        
        Private columnSearchLimitControlCountSupplier As Global.System.Data.DataColumn
        
        Private columnCostAdvanceCalculationMethod As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDVolume As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDVolumeDesc As Global.System.Data.DataColumn
        
        Private columnAcStockIDMRRental As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDMRRental As Global.System.Data.DataColumn
        
        Private columnAcStockIDMRMinimumCharge As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDMRMinimumCharge As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnSellBalanceTypeForPOS As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS As Global.System.Data.DataColumn
        
        Private columnIsEnableWorkshop As Global.System.Data.DataColumn
        
        Private columnAcWSVehicleModelID As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicID As Global.System.Data.DataColumn
        
        Private columnAcWSVehicleModelDesc As Global.System.Data.DataColumn
        
        Private columnAcWSMechanicName As Global.System.Data.DataColumn
        
        Private columnAcStockIDTakeAwayCharge As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDTakeAwayCharge As Global.System.Data.DataColumn
        
        Private columnIsStockIDMandatoryForTran As Global.System.Data.DataColumn
        
        Private columnIsBlockEmptyStockFromQuotation As Global.System.Data.DataColumn
        
        Private columnIsEnableReportFilterMultiSelectAdvanceSearch As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSConsolidateMethod As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSConsolidateByDocumentRecordPerBatch As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSellForSalesOrder As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSellIncludePO As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSellIncludeSO As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnPurchaseIncludePO As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnPurchaseIncludeSO As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnSellPOMethod As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnPurchaseSOMethod As Global.System.Data.DataColumn
        
        Private columnIsEnableRHBDuitNowIntegration As Global.System.Data.DataColumn
        
        Private columnAccountGainAndLossDateMethod As Global.System.Data.DataColumn
        
        Private columnIsEnableStockControlByStockDepartment As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnIsEnableBatchBarcodeSeparate As Global.System.Data.DataColumn
        
        Private columnBatchBarcodeSeparator As Global.System.Data.DataColumn
        
        Private columnIsEnableAutoNumberMemberCodeForPOS As Global.System.Data.DataColumn
        
        Private columnIsEnablePeppol As Global.System.Data.DataColumn
        
        Private columnIsEnableMRAPINotification As Global.System.Data.DataColumn
        
        Private columnIsEnableEInvoiceMYSThresholdMandatory As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSThresholdMandatoryEffectiveDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceMYSThresholdMandatory As Global.System.Data.DataColumn
        
        Private columnAcPeppolSubmissionType As Global.System.Data.DataColumn
        
        Private columnIsEnableGrossProfitCalculation As Global.System.Data.DataColumn
        
        Private columnIsEnableSalesTrendCalculation As Global.System.Data.DataColumn
        
        Private columnIsEnableCalteVanMemberForPOS As Global.System.Data.DataColumn
        
        Private columnIsEnableAlertWhenDuplicateStockID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemClassificationDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc As Global.System.Data.DataColumn
        
        Private columnCostCalculationMethod As Global.System.Data.DataColumn
        
        Private columnIsPostNonTradeAccountDetails As Global.System.Data.DataColumn
        
        Private columnSalesTrendCalculationPOMethod As Global.System.Data.DataColumn
        
        Private columnPromotionPriorityMode As Global.System.Data.DataColumn
        
        Private columnSupplierDefaultPrice As Global.System.Data.DataColumn
        
        Private columnSalesOrderImportDefaultPrice As Global.System.Data.DataColumn
        
        Private columnPOItemSellingPriceMethod As Global.System.Data.DataColumn
        
        Private columnIsAllowPartialImportSalesOrderWithDeposit As Global.System.Data.DataColumn
        
        Private columnDepositAllocationMethodForPartialImport As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySystemSettingRowChanging As AcCompanySystemSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySystemSettingRowChanged As AcCompanySystemSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySystemSettingRowDeleting As AcCompanySystemSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCompanySystemSettingRowDeleted As AcCompanySystemSettingRowChangeEventHandler
        
        Private Shared columnEInvoiceMYSThresholdMandatoryEffectiveDate_defaultValue As Global.System.DateTime = Global.System.DateTime.Parse("2026-01-01T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCompanySystemSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnableNewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableNews
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewsScrollSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewsScrollSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewsRefreshRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewsRefreshRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewsSeparatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewsSeparator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDesc
            End Get
        End Property
        
    End Class
    
End Class

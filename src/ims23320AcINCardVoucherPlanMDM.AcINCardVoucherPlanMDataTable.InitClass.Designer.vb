Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcINCardVoucherPlanMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcINCardVoucherPlanMID = New Global.System.Data.DataColumn("AcINCardVoucherPlanMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherPlanMID)
            Me.columnAcINCardVoucherPlanMDesc = New Global.System.Data.DataColumn("AcINCardVoucherPlanMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherPlanMDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnPlanStartDate = New Global.System.Data.DataColumn("PlanStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanStartDate)
            Me.columnPlanEndDate = New Global.System.Data.DataColumn("PlanEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanEndDate)
            Me.columnIsStoreWideAward = New Global.System.Data.DataColumn("IsStoreWideAward", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStoreWideAward)
            Me.columnIsStoreWideRedeem = New Global.System.Data.DataColumn("IsStoreWideRedeem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStoreWideRedeem)
            Me.columnIsPOSCanDownload = New Global.System.Data.DataColumn("IsPOSCanDownload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPOSCanDownload)
            Me.columnBonusBuyNumber = New Global.System.Data.DataColumn("BonusBuyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusBuyNumber)
            Me.columnBonusBuyDescription = New Global.System.Data.DataColumn("BonusBuyDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusBuyDescription)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnAwardMethod = New Global.System.Data.DataColumn("AwardMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwardMethod)
            Me.columnMinAmountAward = New Global.System.Data.DataColumn("MinAmountAward", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAmountAward)
            Me.columnQuantityAward = New Global.System.Data.DataColumn("QuantityAward", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityAward)
            Me.columnMaxQuantityAward = New Global.System.Data.DataColumn("MaxQuantityAward", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxQuantityAward)
            Me.columnMinAmountRedeem = New Global.System.Data.DataColumn("MinAmountRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAmountRedeem)
            Me.columnMaxQuantityRedeem = New Global.System.Data.DataColumn("MaxQuantityRedeem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxQuantityRedeem)
            Me.columnRedeemOutletCouponBatchPool = New Global.System.Data.DataColumn("RedeemOutletCouponBatchPool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemOutletCouponBatchPool)
            Me.columnInputVoucherType = New Global.System.Data.DataColumn("InputVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVoucherType)
            Me.columnInputVType = New Global.System.Data.DataColumn("InputVType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVType)
            Me.columnInputVoucherCode = New Global.System.Data.DataColumn("InputVoucherCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVoucherCode)
            Me.columnInputPrefix = New Global.System.Data.DataColumn("InputPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputPrefix)
            Me.columnInputStatus = New Global.System.Data.DataColumn("InputStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputStatus)
            Me.columnInputCounts = New Global.System.Data.DataColumn("InputCounts", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputCounts)
            Me.columnInputValidDate = New Global.System.Data.DataColumn("InputValidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputValidDate)
            Me.columnInputExpiryDate = New Global.System.Data.DataColumn("InputExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputExpiryDate)
            Me.columnInputBatchRLimit = New Global.System.Data.DataColumn("InputBatchRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputBatchRLimit)
            Me.columnInputMonthRLimit = New Global.System.Data.DataColumn("InputMonthRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMonthRLimit)
            Me.columnInputYearRLimit = New Global.System.Data.DataColumn("InputYearRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputYearRLimit)
            Me.columnInputAllTimeRLimit = New Global.System.Data.DataColumn("InputAllTimeRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAllTimeRLimit)
            Me.columnInputAwardRedeemLock = New Global.System.Data.DataColumn("InputAwardRedeemLock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAwardRedeemLock)
            Me.columnInputAwardLocking = New Global.System.Data.DataColumn("InputAwardLocking", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAwardLocking)
            Me.columnInputMemberOnly = New Global.System.Data.DataColumn("InputMemberOnly", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMemberOnly)
            Me.columnInputOvrdAwdStartEn = New Global.System.Data.DataColumn("InputOvrdAwdStartEn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputOvrdAwdStartEn)
            Me.columnInputOvrdAwdStartDay = New Global.System.Data.DataColumn("InputOvrdAwdStartDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputOvrdAwdStartDay)
            Me.columnInputOvrdAwdExpiryEn = New Global.System.Data.DataColumn("InputOvrdAwdExpiryEn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputOvrdAwdExpiryEn)
            Me.columnInputOvrdAwdExpiryDay = New Global.System.Data.DataColumn("InputOvrdAwdExpiryDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputOvrdAwdExpiryDay)
            Me.columnInputAwdInExpiry = New Global.System.Data.DataColumn("InputAwdInExpiry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAwdInExpiry)
            Me.columnInputVoucherValue = New Global.System.Data.DataColumn("InputVoucherValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVoucherValue)
            Me.columnInputVoucherUnit = New Global.System.Data.DataColumn("InputVoucherUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVoucherUnit)
            Me.columnInputMinSpendAmount = New Global.System.Data.DataColumn("InputMinSpendAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMinSpendAmount)
            Me.columnInputMaxDisAmount = New Global.System.Data.DataColumn("InputMaxDisAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMaxDisAmount)
            Me.columnInputRewardTitle = New Global.System.Data.DataColumn("InputRewardTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputRewardTitle)
            Me.columnInputRewardDesc1 = New Global.System.Data.DataColumn("InputRewardDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputRewardDesc1)
            Me.columnInputRewardDesc2 = New Global.System.Data.DataColumn("InputRewardDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputRewardDesc2)
            Me.columnInputRewardDesc3 = New Global.System.Data.DataColumn("InputRewardDesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputRewardDesc3)
            Me.columnInputAwardOutletMethod = New Global.System.Data.DataColumn("InputAwardOutletMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAwardOutletMethod)
            Me.columnInputRedeemOutletMethod = New Global.System.Data.DataColumn("InputRedeemOutletMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputRedeemOutletMethod)
            Me.columnInputRedeemRegOnlyDay = New Global.System.Data.DataColumn("InputRedeemRegOnlyDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputRedeemRegOnlyDay)
            Me.columnInputLockedTerminal = New Global.System.Data.DataColumn("InputLockedTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputLockedTerminal)
            Me.columnInputLockToRobotOnly = New Global.System.Data.DataColumn("InputLockToRobotOnly", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputLockToRobotOnly)
            Me.columnInputLockDOBMonth = New Global.System.Data.DataColumn("InputLockDOBMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputLockDOBMonth)
            Me.columnInputShowInApp = New Global.System.Data.DataColumn("InputShowInApp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputShowInApp)
            Me.columnInputAutoAddNextBatch = New Global.System.Data.DataColumn("InputAutoAddNextBatch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAutoAddNextBatch)
            Me.columnInputMAppCampaign = New Global.System.Data.DataColumn("InputMAppCampaign", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMAppCampaign)
            Me.columnInputMAppCampaignValue = New Global.System.Data.DataColumn("InputMAppCampaignValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMAppCampaignValue)
            Me.columnInputMAppCampaignKeyword = New Global.System.Data.DataColumn("InputMAppCampaignKeyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMAppCampaignKeyword)
            Me.columnInputMAppSelfRedeem = New Global.System.Data.DataColumn("InputMAppSelfRedeem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMAppSelfRedeem)
            Me.columnInputAllowTransfer = New Global.System.Data.DataColumn("InputAllowTransfer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputAllowTransfer)
            Me.columnInputInternalRemarks = New Global.System.Data.DataColumn("InputInternalRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputInternalRemarks)
            Me.columnInputVoucherImage = New Global.System.Data.DataColumn("InputVoucherImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVoucherImage)
            Me.columnDocumentStatus = New Global.System.Data.DataColumn("DocumentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentStatus)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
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
            Me.columnInputDayRLimit = New Global.System.Data.DataColumn("InputDayRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputDayRLimit)
            Me.columnInputSkipCardPin = New Global.System.Data.DataColumn("InputSkipCardPin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputSkipCardPin)
            Me.columnInputVoucherImageThumbnail = New Global.System.Data.DataColumn("InputVoucherImageThumbnail", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputVoucherImageThumbnail)
            Me.columnIsAutoApply = New Global.System.Data.DataColumn("IsAutoApply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoApply)
            Me.columnINCardUpdateBy = New Global.System.Data.DataColumn("INCardUpdateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUpdateBy)
            Me.columnINCardUpdateDate = New Global.System.Data.DataColumn("INCardUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUpdateDate)
            Me.columnINCardUpdateRequestMessage = New Global.System.Data.DataColumn("INCardUpdateRequestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUpdateRequestMessage)
            Me.columnINCardUpdateResponseMessage = New Global.System.Data.DataColumn("INCardUpdateResponseMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUpdateResponseMessage)
            Me.columnINCardAddBy = New Global.System.Data.DataColumn("INCardAddBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardAddBy)
            Me.columnINCardAddDate = New Global.System.Data.DataColumn("INCardAddDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardAddDate)
            Me.columnINCardAddRequestMessage = New Global.System.Data.DataColumn("INCardAddRequestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardAddRequestMessage)
            Me.columnINCardAddResponseMessage = New Global.System.Data.DataColumn("INCardAddResponseMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardAddResponseMessage)
            Me.columnINCardUploadImageBy = New Global.System.Data.DataColumn("INCardUploadImageBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUploadImageBy)
            Me.columnINCardUploadImageDate = New Global.System.Data.DataColumn("INCardUploadImageDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUploadImageDate)
            Me.columnINCardUploadImageRequestMessage = New Global.System.Data.DataColumn("INCardUploadImageRequestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUploadImageRequestMessage)
            Me.columnINCardUploadImageResponseMessage = New Global.System.Data.DataColumn("INCardUploadImageResponseMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCardUploadImageResponseMessage)
            Me.columnAcINCardVoucherAutoApplyGroupID = New Global.System.Data.DataColumn("AcINCardVoucherAutoApplyGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherAutoApplyGroupID)
            Me.columnAcINCardVoucherAutoApplyGroupDesc = New Global.System.Data.DataColumn("AcINCardVoucherAutoApplyGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherAutoApplyGroupDesc)
            Me.columnParentDBName = New Global.System.Data.DataColumn("ParentDBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentDBName)
            Me.columnTotalRedeemQty = New Global.System.Data.DataColumn("TotalRedeemQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRedeemQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcINCardVoucherPlanM", New Global.System.Data.DataColumn() {Me.columnAcINCardVoucherPlanMID}, true))
            Me.columnAcINCardVoucherPlanMID.AllowDBNull = false
            Me.columnAcINCardVoucherPlanMID.Unique = true
            Me.columnAcINCardVoucherPlanMID.Caption = "INCard Voucher Plan ID"
            Me.columnAcINCardVoucherPlanMID.MaxLength = 20
            Me.columnAcINCardVoucherPlanMDesc.AllowDBNull = false
            Me.columnAcINCardVoucherPlanMDesc.Caption = "Description"
            Me.columnAcINCardVoucherPlanMDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnPlanStartDate.AllowDBNull = false
            Me.columnPlanStartDate.Caption = "Plan Start Date"
            Me.columnPlanEndDate.AllowDBNull = false
            Me.columnPlanEndDate.Caption = "Plan End Date"
            Me.columnIsStoreWideAward.AllowDBNull = false
            Me.columnIsStoreWideAward.Caption = "Is Store Wide (Award)"
            Me.columnIsStoreWideAward.MaxLength = 1
            Me.columnIsStoreWideRedeem.AllowDBNull = false
            Me.columnIsStoreWideRedeem.Caption = "Is Store Wide (Redeem)"
            Me.columnIsStoreWideRedeem.MaxLength = 1
            Me.columnIsPOSCanDownload.AllowDBNull = false
            Me.columnIsPOSCanDownload.Caption = "Is POS Can Download"
            Me.columnIsPOSCanDownload.MaxLength = 1
            Me.columnBonusBuyNumber.AllowDBNull = false
            Me.columnBonusBuyNumber.Caption = "Bonus Buy Number"
            Me.columnBonusBuyNumber.MaxLength = 20
            Me.columnBonusBuyDescription.AllowDBNull = false
            Me.columnBonusBuyDescription.Caption = "Bonus Buy Description"
            Me.columnBonusBuyDescription.MaxLength = 100
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 20
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnAwardMethod.AllowDBNull = false
            Me.columnAwardMethod.Caption = "Award Method"
            Me.columnAwardMethod.MaxLength = 20
            Me.columnMinAmountAward.AllowDBNull = false
            Me.columnMinAmountAward.Caption = "Min Amount Award"
            Me.columnQuantityAward.AllowDBNull = false
            Me.columnQuantityAward.Caption = "Quantity Award"
            Me.columnMaxQuantityAward.AllowDBNull = false
            Me.columnMaxQuantityAward.Caption = "Max Quantity Award"
            Me.columnMinAmountRedeem.AllowDBNull = false
            Me.columnMinAmountRedeem.Caption = "Min Amount Redeem"
            Me.columnMaxQuantityRedeem.AllowDBNull = false
            Me.columnMaxQuantityRedeem.Caption = "Max Quantity Redeem"
            Me.columnRedeemOutletCouponBatchPool.AllowDBNull = false
            Me.columnRedeemOutletCouponBatchPool.Caption = "Redeem Outlet Voucher Batch Pool"
            Me.columnRedeemOutletCouponBatchPool.MaxLength = 20
            Me.columnInputVoucherType.Caption = "Input Voucher Type"
            Me.columnInputVoucherType.MaxLength = 20
            Me.columnInputVType.Caption = "Input Voucher Option"
            Me.columnInputVType.MaxLength = 20
            Me.columnInputVoucherCode.Caption = "Input Voucher Code"
            Me.columnInputVoucherCode.MaxLength = 20
            Me.columnInputPrefix.Caption = "Input Voucher Prefix"
            Me.columnInputPrefix.MaxLength = 5
            Me.columnInputStatus.Caption = "Input Status"
            Me.columnInputCounts.Caption = "Input Counts"
            Me.columnInputValidDate.Caption = "Input Valid Date"
            Me.columnInputExpiryDate.Caption = "Input Expiry Date"
            Me.columnInputBatchRLimit.Caption = "Input Batch Redeem Limit"
            Me.columnInputMonthRLimit.Caption = "Input Month Redeem Limit"
            Me.columnInputYearRLimit.Caption = "Input Year Redeem Limit"
            Me.columnInputAllTimeRLimit.Caption = "Input All Time Redeem Limit"
            Me.columnInputAwardRedeemLock.Caption = "Input Award Redeem Lock"
            Me.columnInputAwardLocking.Caption = "Input Award Locking"
            Me.columnInputMemberOnly.Caption = "Input Member Only"
            Me.columnInputOvrdAwdStartEn.Caption = "Input Override Award Start Enabled"
            Me.columnInputOvrdAwdStartDay.Caption = "Input Override Award Start Day"
            Me.columnInputOvrdAwdExpiryEn.Caption = "Input Override Award Expiry Enabled"
            Me.columnInputOvrdAwdExpiryDay.Caption = "Input Override Award Expiry Day"
            Me.columnInputAwdInExpiry.Caption = "Input Award In Expiry"
            Me.columnInputVoucherValue.AllowDBNull = false
            Me.columnInputVoucherValue.Caption = "Input Voucher Value"
            Me.columnInputVoucherUnit.Caption = "Input Voucher Unit"
            Me.columnInputVoucherUnit.MaxLength = 20
            Me.columnInputMinSpendAmount.Caption = "Input Min Spend Amount"
            Me.columnInputMaxDisAmount.Caption = "Input Max Discount Amount"
            Me.columnInputRewardTitle.AllowDBNull = false
            Me.columnInputRewardTitle.Caption = "Input Reward Title"
            Me.columnInputRewardTitle.MaxLength = 50
            Me.columnInputRewardDesc1.Caption = "Input Reward Description 1"
            Me.columnInputRewardDesc2.Caption = "Input Reward Description 2"
            Me.columnInputRewardDesc2.MaxLength = 1500
            Me.columnInputRewardDesc3.Caption = "Input Reward Description 3"
            Me.columnInputRewardDesc3.MaxLength = 1500
            Me.columnInputAwardOutletMethod.Caption = "Input Award Outlet Method"
            Me.columnInputAwardOutletMethod.MaxLength = 20
            Me.columnInputRedeemOutletMethod.Caption = "Input Redeem Outlet Method"
            Me.columnInputRedeemOutletMethod.MaxLength = 20
            Me.columnInputRedeemRegOnlyDay.Caption = "Input Redeem Member Registration Only Day"
            Me.columnInputLockedTerminal.Caption = "Input Locked Terminal"
            Me.columnInputLockedTerminal.MaxLength = 20
            Me.columnInputLockToRobotOnly.Caption = "Input Lock To Robot Only"
            Me.columnInputLockDOBMonth.Caption = "Input Lock DOB Month"
            Me.columnInputShowInApp.Caption = "Input Show In App"
            Me.columnInputAutoAddNextBatch.Caption = "Input Auto Add Next Batch"
            Me.columnInputMAppCampaign.Caption = "Input Mobile App Campaign"
            Me.columnInputMAppCampaignValue.Caption = "Input Mobile App Campaign Value"
            Me.columnInputMAppCampaignValue.MaxLength = 100
            Me.columnInputMAppCampaignKeyword.Caption = "Input Mobile App Campaign Keyword"
            Me.columnInputMAppCampaignKeyword.MaxLength = 50
            Me.columnInputMAppSelfRedeem.Caption = "Input Mobile App Self Redeem"
            Me.columnInputAllowTransfer.Caption = "Input Allow Transfer"
            Me.columnInputInternalRemarks.Caption = "Input Internal Remarks"
            Me.columnInputInternalRemarks.MaxLength = 100
            Me.columnInputVoucherImage.Caption = "Input Voucher Image (Template)"
            Me.columnDocumentStatus.Caption = "Document Status"
            Me.columnDocumentStatus.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Document Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Document Note"
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnStockDescription1.AllowDBNull = false
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnInputDayRLimit.AllowDBNull = false
            Me.columnInputDayRLimit.Caption = "Input Day Redeem Limit"
            Me.columnInputSkipCardPin.AllowDBNull = false
            Me.columnInputSkipCardPin.Caption = "Input Skip Card Pin"
            Me.columnInputVoucherImageThumbnail.Caption = "Input Voucher Image (Thumbnail)"
            Me.columnIsAutoApply.AllowDBNull = false
            Me.columnIsAutoApply.Caption = "Is Auto Apply"
            Me.columnIsAutoApply.DefaultValue = CType("N", String)
            Me.columnIsAutoApply.MaxLength = 1
            Me.columnINCardUpdateBy.Caption = "INCard Update By"
            Me.columnINCardUpdateBy.MaxLength = 20
            Me.columnINCardUpdateDate.Caption = "INCard Update Date"
            Me.columnINCardUpdateRequestMessage.Caption = "INCard Update Request Message"
            Me.columnINCardUpdateResponseMessage.Caption = "INCard Update Response Message"
            Me.columnINCardAddBy.Caption = "INCard Add By"
            Me.columnINCardAddBy.MaxLength = 20
            Me.columnINCardAddDate.Caption = "INCard Add Date"
            Me.columnINCardAddRequestMessage.Caption = "INCard Add Request Message"
            Me.columnINCardAddResponseMessage.Caption = "INCard Add Response Message"
            Me.columnINCardUploadImageBy.Caption = "INCard Upload Image By"
            Me.columnINCardUploadImageBy.MaxLength = 20
            Me.columnINCardUploadImageDate.Caption = "INCard Upload Image Date"
            Me.columnINCardUploadImageRequestMessage.Caption = "INCard Upload Image Request Message"
            Me.columnINCardUploadImageResponseMessage.Caption = "INCard Upload Image Response Message"
            Me.columnAcINCardVoucherAutoApplyGroupID.Caption = "Auto Apply Group ID"
            Me.columnAcINCardVoucherAutoApplyGroupID.MaxLength = 20
            Me.columnAcINCardVoucherAutoApplyGroupDesc.Caption = "Auto Apply Group Description"
            Me.columnParentDBName.Caption = "Parent Database Name"
            Me.columnParentDBName.MaxLength = 200
            Me.columnTotalRedeemQty.Caption = "Accumulated Redeem Quantity"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcINCardVoucherPlanMRow() As AcINCardVoucherPlanMRow
            Return CType(Me.NewRow,AcINCardVoucherPlanMRow)
        End Function
        
    End Class
    
End Class

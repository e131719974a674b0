Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcINCardVoucherPlanDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcINCardVoucherPlanDID = New Global.System.Data.DataColumn("AcINCardVoucherPlanDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherPlanDID)
            Me.columnAcINCardVoucherPlanMID = New Global.System.Data.DataColumn("AcINCardVoucherPlanMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherPlanMID)
            Me.columnAcINCardVoucherBatchID = New Global.System.Data.DataColumn("AcINCardVoucherBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardVoucherBatchID)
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
            Me.columnVoucherType = New Global.System.Data.DataColumn("VoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherType)
            Me.columnVType = New Global.System.Data.DataColumn("VType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVType)
            Me.columnVoucherCode = New Global.System.Data.DataColumn("VoucherCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherCode)
            Me.columnPrefix = New Global.System.Data.DataColumn("Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefix)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCounts = New Global.System.Data.DataColumn("Counts", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounts)
            Me.columnValidDate = New Global.System.Data.DataColumn("ValidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidDate)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnBatchRLimit = New Global.System.Data.DataColumn("BatchRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchRLimit)
            Me.columnMonthRLimit = New Global.System.Data.DataColumn("MonthRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthRLimit)
            Me.columnYearRLimit = New Global.System.Data.DataColumn("YearRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearRLimit)
            Me.columnAllTimeRLimit = New Global.System.Data.DataColumn("AllTimeRLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllTimeRLimit)
            Me.columnAwardRedeemLock = New Global.System.Data.DataColumn("AwardRedeemLock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwardRedeemLock)
            Me.columnAwardLocking = New Global.System.Data.DataColumn("AwardLocking", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwardLocking)
            Me.columnMemberOnly = New Global.System.Data.DataColumn("MemberOnly", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberOnly)
            Me.columnOvrdAwdStartEn = New Global.System.Data.DataColumn("OvrdAwdStartEn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrdAwdStartEn)
            Me.columnOvrdAwdStartDay = New Global.System.Data.DataColumn("OvrdAwdStartDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrdAwdStartDay)
            Me.columnOvrdAwdExpiryEn = New Global.System.Data.DataColumn("OvrdAwdExpiryEn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrdAwdExpiryEn)
            Me.columnOvrdAwdExpiryDay = New Global.System.Data.DataColumn("OvrdAwdExpiryDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrdAwdExpiryDay)
            Me.columnAwdInExpiry = New Global.System.Data.DataColumn("AwdInExpiry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwdInExpiry)
            Me.columnVoucherValue = New Global.System.Data.DataColumn("VoucherValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherValue)
            Me.columnVoucherUnit = New Global.System.Data.DataColumn("VoucherUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherUnit)
            Me.columnMinSpendAmount = New Global.System.Data.DataColumn("MinSpendAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSpendAmount)
            Me.columnMaxDisAmount = New Global.System.Data.DataColumn("MaxDisAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDisAmount)
            Me.columnRewardTitle = New Global.System.Data.DataColumn("RewardTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRewardTitle)
            Me.columnRewardDesc1 = New Global.System.Data.DataColumn("RewardDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRewardDesc1)
            Me.columnRewardDesc2 = New Global.System.Data.DataColumn("RewardDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRewardDesc2)
            Me.columnRewardDesc3 = New Global.System.Data.DataColumn("RewardDesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRewardDesc3)
            Me.columnAwardOutletMethod = New Global.System.Data.DataColumn("AwardOutletMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwardOutletMethod)
            Me.columnRedeemOutletMethod = New Global.System.Data.DataColumn("RedeemOutletMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemOutletMethod)
            Me.columnRedeemRegOnlyDay = New Global.System.Data.DataColumn("RedeemRegOnlyDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemRegOnlyDay)
            Me.columnLockedTerminal = New Global.System.Data.DataColumn("LockedTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockedTerminal)
            Me.columnLockToRobotOnly = New Global.System.Data.DataColumn("LockToRobotOnly", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockToRobotOnly)
            Me.columnLockDOBMonth = New Global.System.Data.DataColumn("LockDOBMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockDOBMonth)
            Me.columnShowInApp = New Global.System.Data.DataColumn("ShowInApp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowInApp)
            Me.columnAutoAddNextBatch = New Global.System.Data.DataColumn("AutoAddNextBatch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoAddNextBatch)
            Me.columnMAppCampaign = New Global.System.Data.DataColumn("MAppCampaign", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAppCampaign)
            Me.columnMAppCampaignValue = New Global.System.Data.DataColumn("MAppCampaignValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAppCampaignValue)
            Me.columnMAppCampaignKeyword = New Global.System.Data.DataColumn("MAppCampaignKeyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAppCampaignKeyword)
            Me.columnMAppSelfRedeem = New Global.System.Data.DataColumn("MAppSelfRedeem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAppSelfRedeem)
            Me.columnAllowTransfer = New Global.System.Data.DataColumn("AllowTransfer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowTransfer)
            Me.columnInternalRemarks = New Global.System.Data.DataColumn("InternalRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternalRemarks)
            Me.columnVoucherImage = New Global.System.Data.DataColumn("VoucherImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherImage)
            Me.columnVoucherMasterType = New Global.System.Data.DataColumn("VoucherMasterType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherMasterType)
            Me.columnVoucherStartNo = New Global.System.Data.DataColumn("VoucherStartNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherStartNo)
            Me.columnVoucherEndNo = New Global.System.Data.DataColumn("VoucherEndNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherEndNo)
            Me.columnVoucherSequence = New Global.System.Data.DataColumn("VoucherSequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherSequence)
            Me.columnVoucherYear = New Global.System.Data.DataColumn("VoucherYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherYear)
            Me.columnVoucherMonth = New Global.System.Data.DataColumn("VoucherMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherMonth)
            Me.columnVoucherCreateDate = New Global.System.Data.DataColumn("VoucherCreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherCreateDate)
            Me.columnVoucherLastUpdated = New Global.System.Data.DataColumn("VoucherLastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherLastUpdated)
            Me.columnVoucherFrequency = New Global.System.Data.DataColumn("VoucherFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherFrequency)
            Me.columnVoucherBatchRFreq = New Global.System.Data.DataColumn("VoucherBatchRFreq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherBatchRFreq)
            Me.columnVoucherTemplateImage = New Global.System.Data.DataColumn("VoucherTemplateImage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherTemplateImage)
            Me.columnVoucherImgVer = New Global.System.Data.DataColumn("VoucherImgVer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherImgVer)
            Me.columnBonusBuyNumber = New Global.System.Data.DataColumn("BonusBuyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusBuyNumber)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnSkipCardPin = New Global.System.Data.DataColumn("SkipCardPin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipCardPin)
            Me.columnVoucherImageThumbnail = New Global.System.Data.DataColumn("VoucherImageThumbnail", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherImageThumbnail)
            Me.columnVoucherImageThumbnailUrl = New Global.System.Data.DataColumn("VoucherImageThumbnailUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherImageThumbnailUrl)
            Me.columnVoucherImageThumbnailVer = New Global.System.Data.DataColumn("VoucherImageThumbnailVer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherImageThumbnailVer)
            Me.columnRedeemLimitPerTrx = New Global.System.Data.DataColumn("RedeemLimitPerTrx", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedeemLimitPerTrx)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcINCardVoucherPlanD", New Global.System.Data.DataColumn() {Me.columnAcINCardVoucherPlanDID}, true))
            Me.columnAcINCardVoucherPlanDID.AllowDBNull = false
            Me.columnAcINCardVoucherPlanDID.Unique = true
            Me.columnAcINCardVoucherPlanDID.Caption = "Record ID"
            Me.columnAcINCardVoucherPlanDID.MaxLength = 40
            Me.columnAcINCardVoucherPlanMID.AllowDBNull = false
            Me.columnAcINCardVoucherPlanMID.Caption = "INCard Voucher Plan ID"
            Me.columnAcINCardVoucherPlanMID.MaxLength = 20
            Me.columnAcINCardVoucherBatchID.AllowDBNull = false
            Me.columnAcINCardVoucherBatchID.Caption = "Voucher Batch ID"
            Me.columnAcINCardVoucherBatchID.MaxLength = 20
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            Me.columnVoucherType.Caption = "Voucher Type (COUPON / VOUCHER)"
            Me.columnVoucherType.MaxLength = 20
            Me.columnVType.Caption = "Voucher Option (SERIAL / GENERAL)"
            Me.columnVType.MaxLength = 20
            Me.columnVoucherCode.Caption = "Voucher Code"
            Me.columnVoucherCode.MaxLength = 20
            Me.columnPrefix.Caption = "Voucher Prefix"
            Me.columnPrefix.MaxLength = 5
            Me.columnStatus.Caption = "Voucher Status"
            Me.columnCounts.Caption = "Voucher Counts (Serial)"
            Me.columnValidDate.Caption = "Valid Date"
            Me.columnExpiryDate.Caption = "Expiry Date"
            Me.columnBatchRLimit.Caption = "Batch Redeem Limit"
            Me.columnMonthRLimit.Caption = "Month Redeem Limit"
            Me.columnYearRLimit.Caption = "Year Redeem Limit"
            Me.columnAllTimeRLimit.Caption = "All Time Redeem Limit"
            Me.columnAwardRedeemLock.Caption = "Award Redeem Lock"
            Me.columnAwardLocking.Caption = "Award Locking"
            Me.columnMemberOnly.Caption = "Member Only"
            Me.columnOvrdAwdStartEn.Caption = "Override Award Start Enable"
            Me.columnOvrdAwdStartDay.Caption = "Override Award Start Day"
            Me.columnOvrdAwdExpiryEn.Caption = "Override Award Expiry Enable"
            Me.columnOvrdAwdExpiryDay.Caption = "Override Award Expiry Day"
            Me.columnAwdInExpiry.Caption = "Award In Expiry"
            Me.columnVoucherValue.Caption = "Voucher Value"
            Me.columnVoucherUnit.Caption = "Voucher Unit (RM / %)"
            Me.columnVoucherUnit.MaxLength = 20
            Me.columnMinSpendAmount.Caption = "Min Spend Amount"
            Me.columnMaxDisAmount.Caption = "Max Discount Amount"
            Me.columnRewardTitle.Caption = "Reward Title"
            Me.columnRewardTitle.MaxLength = 50
            Me.columnRewardDesc1.Caption = "Reward Description 1"
            Me.columnRewardDesc2.Caption = "Reward Description 2"
            Me.columnRewardDesc2.MaxLength = 1500
            Me.columnRewardDesc3.Caption = "Reward Description 3"
            Me.columnRewardDesc3.MaxLength = 1500
            Me.columnAwardOutletMethod.Caption = "Award Outlet Method"
            Me.columnAwardOutletMethod.MaxLength = 20
            Me.columnRedeemOutletMethod.Caption = "Redeem Outlet Method"
            Me.columnRedeemOutletMethod.MaxLength = 20
            Me.columnRedeemRegOnlyDay.Caption = "Redeem Member Registration Only Day"
            Me.columnLockedTerminal.Caption = "Locked Terminal"
            Me.columnLockedTerminal.MaxLength = 20
            Me.columnLockToRobotOnly.Caption = "Lock To Robot Only"
            Me.columnLockDOBMonth.Caption = "Lock DOB Month"
            Me.columnShowInApp.Caption = "Show In App"
            Me.columnAutoAddNextBatch.Caption = "Auto Add Next Batch"
            Me.columnMAppCampaign.Caption = "Mobile App Campaign"
            Me.columnMAppCampaignValue.Caption = "Mobile App Campaign Value"
            Me.columnMAppCampaignValue.MaxLength = 100
            Me.columnMAppCampaignKeyword.Caption = "Mobile App Campaign Keyword"
            Me.columnMAppCampaignKeyword.MaxLength = 50
            Me.columnMAppSelfRedeem.Caption = "Mobile App Self Redeem"
            Me.columnAllowTransfer.Caption = "Allow Transfer"
            Me.columnInternalRemarks.Caption = "Internal Remarks"
            Me.columnInternalRemarks.MaxLength = 100
            Me.columnVoucherImage.Caption = "Voucher Image (Template)"
            Me.columnVoucherMasterType.Caption = "Voucher Master Type"
            Me.columnVoucherMasterType.MaxLength = 20
            Me.columnVoucherStartNo.Caption = "Voucher Start Number"
            Me.columnVoucherEndNo.Caption = "Voucher End Number"
            Me.columnVoucherSequence.Caption = "Voucher Sequence"
            Me.columnVoucherYear.Caption = "Voucher Year"
            Me.columnVoucherMonth.Caption = "Voucher Month"
            Me.columnVoucherCreateDate.Caption = "Voucher Create Date"
            Me.columnVoucherLastUpdated.Caption = "Voucher Last Updated"
            Me.columnVoucherFrequency.Caption = "Voucher Frequency"
            Me.columnVoucherBatchRFreq.Caption = "Voucher Batch Redeemed Count (General)"
            Me.columnVoucherTemplateImage.Caption = "Voucher Image Url (Template)"
            Me.columnVoucherTemplateImage.MaxLength = 1024
            Me.columnVoucherImgVer.Caption = "Voucher Image Version (Template)"
            Me.columnBonusBuyNumber.Caption = "Bonus Buy Number"
            Me.columnBonusBuyNumber.MaxLength = 20
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 20
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnSkipCardPin.Caption = "Skip Pin Check"
            Me.columnVoucherImageThumbnail.Caption = "Voucher Image (Thumbnail)"
            Me.columnVoucherImageThumbnailUrl.Caption = "Voucher Image Url (Thumbnail)"
            Me.columnVoucherImageThumbnailUrl.MaxLength = 1024
            Me.columnVoucherImageThumbnailVer.Caption = "Voucher Image Version (Thumbnail)"
            Me.columnRedeemLimitPerTrx.AllowDBNull = false
            Me.columnRedeemLimitPerTrx.Caption = "Max Limit Redeem Per Transaction"
            Me.columnRedeemLimitPerTrx.DefaultValue = CType(1,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcINCardVoucherPlanDRow() As AcINCardVoucherPlanDRow
            Return CType(Me.NewRow,AcINCardVoucherPlanDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcINCardVoucherPlanDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcINCardVoucherPlanDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcINCardVoucherPlanDRowChanged(Me, New AcINCardVoucherPlanDRowChangeEvent(CType(e.Row,AcINCardVoucherPlanDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcINCardVoucherPlanDRowChanging(Me, New AcINCardVoucherPlanDRowChangeEvent(CType(e.Row,AcINCardVoucherPlanDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcINCardVoucherPlanDRowDeleted(Me, New AcINCardVoucherPlanDRowChangeEvent(CType(e.Row,AcINCardVoucherPlanDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcINCardVoucherPlanDRowDeleting(Me, New AcINCardVoucherPlanDRowChangeEvent(CType(e.Row,AcINCardVoucherPlanDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcINCardVoucherPlanDRow(ByVal row As AcINCardVoucherPlanDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims23320AcINCardVoucherPlanMDM = New ims23320AcINCardVoucherPlanMDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcINCardVoucherPlanDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcINCardVoucherPlanDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherStartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherStartNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherEndNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherEndNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherSequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherCreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherLastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherLastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherFrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherBatchRFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherBatchRFreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherTemplateImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherTemplateImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherImgVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherImgVer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BonusBuyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusBuyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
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
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SkipCardPinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipCardPin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherImageThumbnailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherImageThumbnail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherImageThumbnailUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherImageThumbnailUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherImageThumbnailVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherImageThumbnailVer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemLimitPerTrxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemLimitPerTrx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcINCardVoucherPlanDRow
            Get
                Return CType(Me.Rows(index),AcINCardVoucherPlanDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanDRowChanging As AcINCardVoucherPlanDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanDRowChanged As AcINCardVoucherPlanDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanDRowDeleting As AcINCardVoucherPlanDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanDRowDeleted As AcINCardVoucherPlanDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcINCardVoucherPlanDRow(ByVal row As AcINCardVoucherPlanDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcINCardVoucherPlanDRow( _
                    ByVal AcINCardVoucherPlanDID As String,  _
                    ByVal AcINCardVoucherPlanMID As String,  _
                    ByVal AcINCardVoucherBatchID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal VoucherType As String,  _
                    ByVal VType As String,  _
                    ByVal VoucherCode As String,  _
                    ByVal Prefix As String,  _
                    ByVal Status As Integer,  _
                    ByVal Counts As Integer,  _
                    ByVal ValidDate As Date,  _
                    ByVal ExpiryDate As Date,  _
                    ByVal BatchRLimit As Integer,  _
                    ByVal MonthRLimit As Integer,  _
                    ByVal YearRLimit As Integer,  _
                    ByVal AllTimeRLimit As Integer,  _
                    ByVal AwardRedeemLock As Integer,  _
                    ByVal AwardLocking As Integer,  _
                    ByVal MemberOnly As Integer,  _
                    ByVal OvrdAwdStartEn As Integer,  _
                    ByVal OvrdAwdStartDay As Integer,  _
                    ByVal OvrdAwdExpiryEn As Integer,  _
                    ByVal OvrdAwdExpiryDay As Integer,  _
                    ByVal AwdInExpiry As Integer,  _
                    ByVal VoucherValue As Decimal,  _
                    ByVal VoucherUnit As String,  _
                    ByVal MinSpendAmount As Decimal,  _
                    ByVal MaxDisAmount As Decimal,  _
                    ByVal RewardTitle As String,  _
                    ByVal RewardDesc1 As String,  _
                    ByVal RewardDesc2 As String,  _
                    ByVal RewardDesc3 As String,  _
                    ByVal AwardOutletMethod As String,  _
                    ByVal RedeemOutletMethod As String,  _
                    ByVal RedeemRegOnlyDay As Integer,  _
                    ByVal LockedTerminal As String,  _
                    ByVal LockToRobotOnly As Integer,  _
                    ByVal LockDOBMonth As Integer,  _
                    ByVal ShowInApp As Integer,  _
                    ByVal AutoAddNextBatch As Integer,  _
                    ByVal MAppCampaign As Integer,  _
                    ByVal MAppCampaignValue As String,  _
                    ByVal MAppCampaignKeyword As String,  _
                    ByVal MAppSelfRedeem As Integer,  _
                    ByVal AllowTransfer As Integer,  _
                    ByVal InternalRemarks As String,  _
                    ByVal VoucherImage() As Byte,  _
                    ByVal VoucherMasterType As String,  _
                    ByVal VoucherStartNo As Integer,  _
                    ByVal VoucherEndNo As Integer,  _
                    ByVal VoucherSequence As Integer,  _
                    ByVal VoucherYear As Integer,  _
                    ByVal VoucherMonth As Integer,  _
                    ByVal VoucherCreateDate As Date,  _
                    ByVal VoucherLastUpdated As Date,  _
                    ByVal VoucherFrequency As Integer,  _
                    ByVal VoucherBatchRFreq As Integer,  _
                    ByVal VoucherTemplateImage As String,  _
                    ByVal VoucherImgVer As Integer,  _
                    ByVal BonusBuyNumber As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal SkipCardPin As Integer,  _
                    ByVal VoucherImageThumbnail() As Byte,  _
                    ByVal VoucherImageThumbnailUrl As String,  _
                    ByVal VoucherImageThumbnailVer As Integer,  _
                    ByVal RedeemLimitPerTrx As Integer) As AcINCardVoucherPlanDRow
            Dim rowAcINCardVoucherPlanDRow As AcINCardVoucherPlanDRow = CType(Me.NewRow,AcINCardVoucherPlanDRow)
            Dim columnValuesArray() As Object = New Object() {AcINCardVoucherPlanDID, AcINCardVoucherPlanMID, AcINCardVoucherBatchID, CreateBy, CreateDate, EditBy, EditDate, Stamp, VoucherType, VType, VoucherCode, Prefix, Status, Counts, ValidDate, ExpiryDate, BatchRLimit, MonthRLimit, YearRLimit, AllTimeRLimit, AwardRedeemLock, AwardLocking, MemberOnly, OvrdAwdStartEn, OvrdAwdStartDay, OvrdAwdExpiryEn, OvrdAwdExpiryDay, AwdInExpiry, VoucherValue, VoucherUnit, MinSpendAmount, MaxDisAmount, RewardTitle, RewardDesc1, RewardDesc2, RewardDesc3, AwardOutletMethod, RedeemOutletMethod, RedeemRegOnlyDay, LockedTerminal, LockToRobotOnly, LockDOBMonth, ShowInApp, AutoAddNextBatch, MAppCampaign, MAppCampaignValue, MAppCampaignKeyword, MAppSelfRedeem, AllowTransfer, InternalRemarks, VoucherImage, VoucherMasterType, VoucherStartNo, VoucherEndNo, VoucherSequence, VoucherYear, VoucherMonth, VoucherCreateDate, VoucherLastUpdated, VoucherFrequency, VoucherBatchRFreq, VoucherTemplateImage, VoucherImgVer, BonusBuyNumber, AcStockID, AcStockUOMID, StockDescription1, SkipCardPin, VoucherImageThumbnail, VoucherImageThumbnailUrl, VoucherImageThumbnailVer, RedeemLimitPerTrx}
            rowAcINCardVoucherPlanDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcINCardVoucherPlanDRow)
            Return rowAcINCardVoucherPlanDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcINCardVoucherPlanDID(ByVal AcINCardVoucherPlanDID As String) As AcINCardVoucherPlanDRow
            Return CType(Me.Rows.Find(New Object() {AcINCardVoucherPlanDID}),AcINCardVoucherPlanDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcINCardVoucherPlanDDataTable = CType(MyBase.Clone,AcINCardVoucherPlanDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcINCardVoucherPlanDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcINCardVoucherPlanDID = MyBase.Columns("AcINCardVoucherPlanDID")
            Me.columnAcINCardVoucherPlanMID = MyBase.Columns("AcINCardVoucherPlanMID")
            Me.columnAcINCardVoucherBatchID = MyBase.Columns("AcINCardVoucherBatchID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnVoucherType = MyBase.Columns("VoucherType")
            Me.columnVType = MyBase.Columns("VType")
            Me.columnVoucherCode = MyBase.Columns("VoucherCode")
            Me.columnPrefix = MyBase.Columns("Prefix")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCounts = MyBase.Columns("Counts")
            Me.columnValidDate = MyBase.Columns("ValidDate")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnBatchRLimit = MyBase.Columns("BatchRLimit")
            Me.columnMonthRLimit = MyBase.Columns("MonthRLimit")
            Me.columnYearRLimit = MyBase.Columns("YearRLimit")
            Me.columnAllTimeRLimit = MyBase.Columns("AllTimeRLimit")
            Me.columnAwardRedeemLock = MyBase.Columns("AwardRedeemLock")
            Me.columnAwardLocking = MyBase.Columns("AwardLocking")
            Me.columnMemberOnly = MyBase.Columns("MemberOnly")
            Me.columnOvrdAwdStartEn = MyBase.Columns("OvrdAwdStartEn")
            Me.columnOvrdAwdStartDay = MyBase.Columns("OvrdAwdStartDay")
            Me.columnOvrdAwdExpiryEn = MyBase.Columns("OvrdAwdExpiryEn")
            Me.columnOvrdAwdExpiryDay = MyBase.Columns("OvrdAwdExpiryDay")
            Me.columnAwdInExpiry = MyBase.Columns("AwdInExpiry")
            Me.columnVoucherValue = MyBase.Columns("VoucherValue")
            Me.columnVoucherUnit = MyBase.Columns("VoucherUnit")
            Me.columnMinSpendAmount = MyBase.Columns("MinSpendAmount")
            Me.columnMaxDisAmount = MyBase.Columns("MaxDisAmount")
            Me.columnRewardTitle = MyBase.Columns("RewardTitle")
            Me.columnRewardDesc1 = MyBase.Columns("RewardDesc1")
            Me.columnRewardDesc2 = MyBase.Columns("RewardDesc2")
            Me.columnRewardDesc3 = MyBase.Columns("RewardDesc3")
            Me.columnAwardOutletMethod = MyBase.Columns("AwardOutletMethod")
            Me.columnRedeemOutletMethod = MyBase.Columns("RedeemOutletMethod")
            Me.columnRedeemRegOnlyDay = MyBase.Columns("RedeemRegOnlyDay")
            Me.columnLockedTerminal = MyBase.Columns("LockedTerminal")
            Me.columnLockToRobotOnly = MyBase.Columns("LockToRobotOnly")
            Me.columnLockDOBMonth = MyBase.Columns("LockDOBMonth")
            Me.columnShowInApp = MyBase.Columns("ShowInApp")
            Me.columnAutoAddNextBatch = MyBase.Columns("AutoAddNextBatch")
            Me.columnMAppCampaign = MyBase.Columns("MAppCampaign")
            Me.columnMAppCampaignValue = MyBase.Columns("MAppCampaignValue")
            Me.columnMAppCampaignKeyword = MyBase.Columns("MAppCampaignKeyword")
            Me.columnMAppSelfRedeem = MyBase.Columns("MAppSelfRedeem")
            Me.columnAllowTransfer = MyBase.Columns("AllowTransfer")
            Me.columnInternalRemarks = MyBase.Columns("InternalRemarks")
            Me.columnVoucherImage = MyBase.Columns("VoucherImage")
            Me.columnVoucherMasterType = MyBase.Columns("VoucherMasterType")
            Me.columnVoucherStartNo = MyBase.Columns("VoucherStartNo")
            Me.columnVoucherEndNo = MyBase.Columns("VoucherEndNo")
            Me.columnVoucherSequence = MyBase.Columns("VoucherSequence")
            Me.columnVoucherYear = MyBase.Columns("VoucherYear")
            Me.columnVoucherMonth = MyBase.Columns("VoucherMonth")
            Me.columnVoucherCreateDate = MyBase.Columns("VoucherCreateDate")
            Me.columnVoucherLastUpdated = MyBase.Columns("VoucherLastUpdated")
            Me.columnVoucherFrequency = MyBase.Columns("VoucherFrequency")
            Me.columnVoucherBatchRFreq = MyBase.Columns("VoucherBatchRFreq")
            Me.columnVoucherTemplateImage = MyBase.Columns("VoucherTemplateImage")
            Me.columnVoucherImgVer = MyBase.Columns("VoucherImgVer")
            Me.columnBonusBuyNumber = MyBase.Columns("BonusBuyNumber")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnSkipCardPin = MyBase.Columns("SkipCardPin")
            Me.columnVoucherImageThumbnail = MyBase.Columns("VoucherImageThumbnail")
            Me.columnVoucherImageThumbnailUrl = MyBase.Columns("VoucherImageThumbnailUrl")
            Me.columnVoucherImageThumbnailVer = MyBase.Columns("VoucherImageThumbnailVer")
            Me.columnRedeemLimitPerTrx = MyBase.Columns("RedeemLimitPerTrx")
        End Sub
        
    End Class
    
End Class

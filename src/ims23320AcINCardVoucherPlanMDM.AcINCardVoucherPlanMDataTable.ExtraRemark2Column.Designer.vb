Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcINCardVoucherPlanMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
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
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputDayRLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputDayRLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputSkipCardPinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputSkipCardPin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVoucherImageThumbnailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVoucherImageThumbnail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAutoApplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoApply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUpdateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUpdateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUpdateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUpdateRequestMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUpdateRequestMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUpdateResponseMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUpdateResponseMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardAddByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardAddBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardAddDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardAddDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardAddRequestMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardAddRequestMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardAddResponseMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardAddResponseMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUploadImageByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUploadImageBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUploadImageDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUploadImageDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUploadImageRequestMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUploadImageRequestMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INCardUploadImageResponseMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCardUploadImageResponseMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcINCardVoucherAutoApplyGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcINCardVoucherAutoApplyGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcINCardVoucherAutoApplyGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcINCardVoucherAutoApplyGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParentDBNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentDBName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalRedeemQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRedeemQty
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As AcINCardVoucherPlanMRow
            Get
                Return CType(Me.Rows(index),AcINCardVoucherPlanMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcINCardVoucherPlanMRow(ByVal row As AcINCardVoucherPlanMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcINCardVoucherPlanMRow( _
                    ByVal AcINCardVoucherPlanMID As String,  _
                    ByVal AcINCardVoucherPlanMDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal PlanStartDate As Date,  _
                    ByVal PlanEndDate As Date,  _
                    ByVal IsStoreWideAward As String,  _
                    ByVal IsStoreWideRedeem As String,  _
                    ByVal IsPOSCanDownload As String,  _
                    ByVal BonusBuyNumber As String,  _
                    ByVal BonusBuyDescription As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal AwardMethod As String,  _
                    ByVal MinAmountAward As Decimal,  _
                    ByVal QuantityAward As Integer,  _
                    ByVal MaxQuantityAward As Integer,  _
                    ByVal MinAmountRedeem As Decimal,  _
                    ByVal MaxQuantityRedeem As Integer,  _
                    ByVal RedeemOutletCouponBatchPool As String,  _
                    ByVal InputVoucherType As String,  _
                    ByVal InputVType As String,  _
                    ByVal InputVoucherCode As String,  _
                    ByVal InputPrefix As String,  _
                    ByVal InputStatus As Integer,  _
                    ByVal InputCounts As Integer,  _
                    ByVal InputValidDate As Date,  _
                    ByVal InputExpiryDate As Date,  _
                    ByVal InputBatchRLimit As Integer,  _
                    ByVal InputMonthRLimit As Integer,  _
                    ByVal InputYearRLimit As Integer,  _
                    ByVal InputAllTimeRLimit As Integer,  _
                    ByVal InputAwardRedeemLock As Integer,  _
                    ByVal InputAwardLocking As Integer,  _
                    ByVal InputMemberOnly As Integer,  _
                    ByVal InputOvrdAwdStartEn As Integer,  _
                    ByVal InputOvrdAwdStartDay As Integer,  _
                    ByVal InputOvrdAwdExpiryEn As Integer,  _
                    ByVal InputOvrdAwdExpiryDay As Integer,  _
                    ByVal InputAwdInExpiry As Integer,  _
                    ByVal InputVoucherValue As Decimal,  _
                    ByVal InputVoucherUnit As String,  _
                    ByVal InputMinSpendAmount As Decimal,  _
                    ByVal InputMaxDisAmount As Decimal,  _
                    ByVal InputRewardTitle As String,  _
                    ByVal InputRewardDesc1 As String,  _
                    ByVal InputRewardDesc2 As String,  _
                    ByVal InputRewardDesc3 As String,  _
                    ByVal InputAwardOutletMethod As String,  _
                    ByVal InputRedeemOutletMethod As String,  _
                    ByVal InputRedeemRegOnlyDay As Integer,  _
                    ByVal InputLockedTerminal As String,  _
                    ByVal InputLockToRobotOnly As Integer,  _
                    ByVal InputLockDOBMonth As Integer,  _
                    ByVal InputShowInApp As Integer,  _
                    ByVal InputAutoAddNextBatch As Integer,  _
                    ByVal InputMAppCampaign As Integer,  _
                    ByVal InputMAppCampaignValue As String,  _
                    ByVal InputMAppCampaignKeyword As String,  _
                    ByVal InputMAppSelfRedeem As Integer,  _
                    ByVal InputAllowTransfer As Integer,  _
                    ByVal InputInternalRemarks As String,  _
                    ByVal InputVoucherImage() As Byte,  _
                    ByVal DocumentStatus As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal StockDescription1 As String,  _
                    ByVal InputDayRLimit As Integer,  _
                    ByVal InputSkipCardPin As Integer,  _
                    ByVal InputVoucherImageThumbnail() As Byte,  _
                    ByVal IsAutoApply As String,  _
                    ByVal INCardUpdateBy As String,  _
                    ByVal INCardUpdateDate As Date,  _
                    ByVal INCardUpdateRequestMessage As String,  _
                    ByVal INCardUpdateResponseMessage As String,  _
                    ByVal INCardAddBy As String,  _
                    ByVal INCardAddDate As Date,  _
                    ByVal INCardAddRequestMessage As String,  _
                    ByVal INCardAddResponseMessage As String,  _
                    ByVal INCardUploadImageBy As String,  _
                    ByVal INCardUploadImageDate As Date,  _
                    ByVal INCardUploadImageRequestMessage As String,  _
                    ByVal INCardUploadImageResponseMessage As String,  _
                    ByVal AcINCardVoucherAutoApplyGroupID As String,  _
                    ByVal AcINCardVoucherAutoApplyGroupDesc As String,  _
                    ByVal ParentDBName As String,  _
                    ByVal TotalRedeemQty As Integer) As AcINCardVoucherPlanMRow
            Dim rowAcINCardVoucherPlanMRow As AcINCardVoucherPlanMRow = CType(Me.NewRow,AcINCardVoucherPlanMRow)
            Dim columnValuesArray() As Object = New Object() {AcINCardVoucherPlanMID, AcINCardVoucherPlanMDesc, AcCompanyID, PlanStartDate, PlanEndDate, IsStoreWideAward, IsStoreWideRedeem, IsPOSCanDownload, BonusBuyNumber, BonusBuyDescription, AcStockID, AcStockUOMID, AwardMethod, MinAmountAward, QuantityAward, MaxQuantityAward, MinAmountRedeem, MaxQuantityRedeem, RedeemOutletCouponBatchPool, InputVoucherType, InputVType, InputVoucherCode, InputPrefix, InputStatus, InputCounts, InputValidDate, InputExpiryDate, InputBatchRLimit, InputMonthRLimit, InputYearRLimit, InputAllTimeRLimit, InputAwardRedeemLock, InputAwardLocking, InputMemberOnly, InputOvrdAwdStartEn, InputOvrdAwdStartDay, InputOvrdAwdExpiryEn, InputOvrdAwdExpiryDay, InputAwdInExpiry, InputVoucherValue, InputVoucherUnit, InputMinSpendAmount, InputMaxDisAmount, InputRewardTitle, InputRewardDesc1, InputRewardDesc2, InputRewardDesc3, InputAwardOutletMethod, InputRedeemOutletMethod, InputRedeemRegOnlyDay, InputLockedTerminal, InputLockToRobotOnly, InputLockDOBMonth, InputShowInApp, InputAutoAddNextBatch, InputMAppCampaign, InputMAppCampaignValue, InputMAppCampaignKeyword, InputMAppSelfRedeem, InputAllowTransfer, InputInternalRemarks, InputVoucherImage, DocumentStatus, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp, StockDescription1, InputDayRLimit, InputSkipCardPin, InputVoucherImageThumbnail, IsAutoApply, INCardUpdateBy, INCardUpdateDate, INCardUpdateRequestMessage, INCardUpdateResponseMessage, INCardAddBy, INCardAddDate, INCardAddRequestMessage, INCardAddResponseMessage, INCardUploadImageBy, INCardUploadImageDate, INCardUploadImageRequestMessage, INCardUploadImageResponseMessage, AcINCardVoucherAutoApplyGroupID, AcINCardVoucherAutoApplyGroupDesc, ParentDBName, TotalRedeemQty}
            rowAcINCardVoucherPlanMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcINCardVoucherPlanMRow)
            Return rowAcINCardVoucherPlanMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcINCardVoucherPlanMID(ByVal AcINCardVoucherPlanMID As String) As AcINCardVoucherPlanMRow
            Return CType(Me.Rows.Find(New Object() {AcINCardVoucherPlanMID}),AcINCardVoucherPlanMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcINCardVoucherPlanMDataTable = CType(MyBase.Clone,AcINCardVoucherPlanMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcINCardVoucherPlanMDataTable()
        End Function
        
    End Class
    
End Class

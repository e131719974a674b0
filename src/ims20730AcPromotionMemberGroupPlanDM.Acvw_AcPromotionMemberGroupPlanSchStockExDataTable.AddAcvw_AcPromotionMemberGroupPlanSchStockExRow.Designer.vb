Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionMemberGroupPlanSchStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionMemberGroupPlanSchStockExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcPromotionMemberGroupPlanSchStockExRow(ByVal AcPromotionMemberGroupPlanSchStockID As String, ByVal AcPromotionMemberGroupPlanID As String, ByVal AcPromotionMemberGroupPlanSchPromoMBatchID As String, ByVal AcCompanyID As String, ByVal StockBarcode As String, ByVal POSPrice As Decimal, ByVal DiscountType As String, ByVal DiscountValueLevel1 As Decimal, ByVal DiscountValueLevel2 As Decimal, ByVal DiscountValueLevel3 As Decimal, ByVal DiscountValueLevel4 As Decimal, ByVal DiscountAmount As Decimal, ByVal DiscountRoundingMethod As String, ByVal POSPromoPrice As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcPromotionMemberGroupPlanSchPromoMID As String, ByVal AcPromotionMemberGroupPlanSchPromoMBatchRefNo As String, ByVal AcPromotionMemberGroupPlanSchPromoMBatchDesc As String, ByVal IsApplyToAllMemberGroup As String, ByVal IsApplyToAllItem As String, ByVal MemberGroupDiscountType As String, ByVal MemberGroupDiscountValueLevel1 As Decimal, ByVal MemberGroupDiscountValueLevel2 As Decimal, ByVal MemberGroupDiscountValueLevel3 As Decimal, ByVal MemberGroupDiscountValueLevel4 As Decimal, ByVal BatchIsConfirmed As String, ByVal BatchConfirmBy As String, ByVal BatchConfirmDate As Date, ByVal BatchIsCanceled As String, ByVal BatchCancelBy As String, ByVal BatchCancelDate As Date, ByVal SchBatchCreateBy As String, ByVal SchBatchCreateDate As Date, ByVal SchBatchEditBy As String, ByVal SchBatchEditDate As Date, ByVal AcPromotionMemberGroupPlanSchPromoMDesc As String, ByVal SchPromoStartDate As Date, ByVal SchPromoEndDate As Date, ByVal SchPromoIsAllDayEvent As String, ByVal SchIsConfirmed As String, ByVal SchConfirmBy As String, ByVal SchConfirmDate As Date, ByVal SchIsCanceled As String, ByVal SchCancelBy As String, ByVal SchCancelDate As Date, ByVal SchPromoCreateBy As String, ByVal SchPromoCreateDate As Date, ByVal SchPromoEditBy As String, ByVal SchPromoEditDate As Date, ByVal AcPromotionMemberGroupPlanSchMemGrpID As String, ByVal AcCusGroupID As String, ByVal MemCreateBy As String, ByVal MemCreateDate As Date, ByVal MemEditBy As String, ByVal MemEditDate As Date, ByVal AcCusGroupDesc As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal StockDescription1 As String, ByVal StockDescription2 As String, ByVal StockUOMRate As Decimal, ByVal AcStockBrandID As String, ByVal AcStockCategoryID As String, ByVal AcStockGroupID As String, ByVal AcStockColorID As String, ByVal AcStockSizeID As String, ByVal AcStockUDGroup1ID As String, ByVal AcStockUDGroup2ID As String, ByVal AcStockUDGroup3ID As String, ByVal AcStockUOMDesc As String, ByVal AcStockBrandDesc As String, ByVal AcStockCategoryDesc As String, ByVal AcStockGroupDesc As String, ByVal AcStockColorDesc As String, ByVal AcStockSizeDesc As String, ByVal AcStockUDGroup1Desc As String, ByVal AcStockUDGroup2Desc As String, ByVal AcStockUDGroup3Desc As String, ByVal LimitedQtyByLocation As Integer, ByVal LimitedQtyByMember As Integer, ByVal ResetQtyByLocation As String, ByVal ResetQtyByMember As String, ByVal MemberGroupLimitedQtyByLocation As Integer, ByVal MemberGroupLimitedQtyByMember As Integer, ByVal MemberGroupResetQtyByLocation As String, ByVal MemberGroupResetQtyByMember As String, ByVal MemberGroupIsEnableLimitedQty As String, ByVal StockArticleNo As String, ByVal StockCost As Decimal, ByVal SupplierPrice As String, ByVal SupplierRemark As String) As Acvw_AcPromotionMemberGroupPlanSchStockExRow
            Dim rowAcvw_AcPromotionMemberGroupPlanSchStockExRow As Acvw_AcPromotionMemberGroupPlanSchStockExRow = CType(Me.NewRow,Acvw_AcPromotionMemberGroupPlanSchStockExRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMemberGroupPlanSchStockID, AcPromotionMemberGroupPlanID, AcPromotionMemberGroupPlanSchPromoMBatchID, AcCompanyID, StockBarcode, POSPrice, DiscountType, DiscountValueLevel1, DiscountValueLevel2, DiscountValueLevel3, DiscountValueLevel4, DiscountAmount, DiscountRoundingMethod, POSPromoPrice, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcPromotionMemberGroupPlanSchPromoMID, AcPromotionMemberGroupPlanSchPromoMBatchRefNo, AcPromotionMemberGroupPlanSchPromoMBatchDesc, IsApplyToAllMemberGroup, IsApplyToAllItem, MemberGroupDiscountType, MemberGroupDiscountValueLevel1, MemberGroupDiscountValueLevel2, MemberGroupDiscountValueLevel3, MemberGroupDiscountValueLevel4, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate, SchBatchCreateBy, SchBatchCreateDate, SchBatchEditBy, SchBatchEditDate, AcPromotionMemberGroupPlanSchPromoMDesc, SchPromoStartDate, SchPromoEndDate, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate, SchPromoCreateBy, SchPromoCreateDate, SchPromoEditBy, SchPromoEditDate, AcPromotionMemberGroupPlanSchMemGrpID, AcCusGroupID, MemCreateBy, MemCreateDate, MemEditBy, MemEditDate, AcCusGroupDesc, AcStockID, AcStockUOMID, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, AcStockUOMDesc, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, LimitedQtyByLocation, LimitedQtyByMember, ResetQtyByLocation, ResetQtyByMember, MemberGroupLimitedQtyByLocation, MemberGroupLimitedQtyByMember, MemberGroupResetQtyByLocation, MemberGroupResetQtyByMember, MemberGroupIsEnableLimitedQty, StockArticleNo, StockCost, SupplierPrice, SupplierRemark}
            rowAcvw_AcPromotionMemberGroupPlanSchStockExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcPromotionMemberGroupPlanSchStockExRow)
            Return rowAcvw_AcPromotionMemberGroupPlanSchStockExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcPromotionMemberGroupPlanSchStockExDataTable = CType(MyBase.Clone,Acvw_AcPromotionMemberGroupPlanSchStockExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcPromotionMemberGroupPlanSchStockExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMemberGroupPlanSchStockID = MyBase.Columns("AcPromotionMemberGroupPlanSchStockID")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnAcPromotionMemberGroupPlanSchPromoMBatchID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMBatchID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnDiscountValueLevel1 = MyBase.Columns("DiscountValueLevel1")
            Me.columnDiscountValueLevel2 = MyBase.Columns("DiscountValueLevel2")
            Me.columnDiscountValueLevel3 = MyBase.Columns("DiscountValueLevel3")
            Me.columnDiscountValueLevel4 = MyBase.Columns("DiscountValueLevel4")
            Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
            Me.columnDiscountRoundingMethod = MyBase.Columns("DiscountRoundingMethod")
            Me.columnPOSPromoPrice = MyBase.Columns("POSPromoPrice")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcPromotionMemberGroupPlanSchPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMID")
            Me.columnAcPromotionMemberGroupPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionMemberGroupPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMBatchDesc")
            Me.columnIsApplyToAllMemberGroup = MyBase.Columns("IsApplyToAllMemberGroup")
            Me.columnIsApplyToAllItem = MyBase.Columns("IsApplyToAllItem")
            Me.columnMemberGroupDiscountType = MyBase.Columns("MemberGroupDiscountType")
            Me.columnMemberGroupDiscountValueLevel1 = MyBase.Columns("MemberGroupDiscountValueLevel1")
            Me.columnMemberGroupDiscountValueLevel2 = MyBase.Columns("MemberGroupDiscountValueLevel2")
            Me.columnMemberGroupDiscountValueLevel3 = MyBase.Columns("MemberGroupDiscountValueLevel3")
            Me.columnMemberGroupDiscountValueLevel4 = MyBase.Columns("MemberGroupDiscountValueLevel4")
            Me.columnBatchIsConfirmed = MyBase.Columns("BatchIsConfirmed")
            Me.columnBatchConfirmBy = MyBase.Columns("BatchConfirmBy")
            Me.columnBatchConfirmDate = MyBase.Columns("BatchConfirmDate")
            Me.columnBatchIsCanceled = MyBase.Columns("BatchIsCanceled")
            Me.columnBatchCancelBy = MyBase.Columns("BatchCancelBy")
            Me.columnBatchCancelDate = MyBase.Columns("BatchCancelDate")
            Me.columnSchBatchCreateBy = MyBase.Columns("SchBatchCreateBy")
            Me.columnSchBatchCreateDate = MyBase.Columns("SchBatchCreateDate")
            Me.columnSchBatchEditBy = MyBase.Columns("SchBatchEditBy")
            Me.columnSchBatchEditDate = MyBase.Columns("SchBatchEditDate")
            Me.columnAcPromotionMemberGroupPlanSchPromoMDesc = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMDesc")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnSchIsConfirmed = MyBase.Columns("SchIsConfirmed")
            Me.columnSchConfirmBy = MyBase.Columns("SchConfirmBy")
            Me.columnSchConfirmDate = MyBase.Columns("SchConfirmDate")
            Me.columnSchIsCanceled = MyBase.Columns("SchIsCanceled")
            Me.columnSchCancelBy = MyBase.Columns("SchCancelBy")
            Me.columnSchCancelDate = MyBase.Columns("SchCancelDate")
            Me.columnSchPromoCreateBy = MyBase.Columns("SchPromoCreateBy")
            Me.columnSchPromoCreateDate = MyBase.Columns("SchPromoCreateDate")
            Me.columnSchPromoEditBy = MyBase.Columns("SchPromoEditBy")
            Me.columnSchPromoEditDate = MyBase.Columns("SchPromoEditDate")
            Me.columnAcPromotionMemberGroupPlanSchMemGrpID = MyBase.Columns("AcPromotionMemberGroupPlanSchMemGrpID")
            Me.columnAcCusGroupID = MyBase.Columns("AcCusGroupID")
            Me.columnMemCreateBy = MyBase.Columns("MemCreateBy")
            Me.columnMemCreateDate = MyBase.Columns("MemCreateDate")
            Me.columnMemEditBy = MyBase.Columns("MemEditBy")
            Me.columnMemEditDate = MyBase.Columns("MemEditDate")
            Me.columnAcCusGroupDesc = MyBase.Columns("AcCusGroupDesc")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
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
            Me.columnAcStockUOMDesc = MyBase.Columns("AcStockUOMDesc")
            Me.columnAcStockBrandDesc = MyBase.Columns("AcStockBrandDesc")
            Me.columnAcStockCategoryDesc = MyBase.Columns("AcStockCategoryDesc")
            Me.columnAcStockGroupDesc = MyBase.Columns("AcStockGroupDesc")
            Me.columnAcStockColorDesc = MyBase.Columns("AcStockColorDesc")
            Me.columnAcStockSizeDesc = MyBase.Columns("AcStockSizeDesc")
            Me.columnAcStockUDGroup1Desc = MyBase.Columns("AcStockUDGroup1Desc")
            Me.columnAcStockUDGroup2Desc = MyBase.Columns("AcStockUDGroup2Desc")
            Me.columnAcStockUDGroup3Desc = MyBase.Columns("AcStockUDGroup3Desc")
            Me.columnLimitedQtyByLocation = MyBase.Columns("LimitedQtyByLocation")
            Me.columnLimitedQtyByMember = MyBase.Columns("LimitedQtyByMember")
            Me.columnResetQtyByLocation = MyBase.Columns("ResetQtyByLocation")
            Me.columnResetQtyByMember = MyBase.Columns("ResetQtyByMember")
            Me.columnMemberGroupLimitedQtyByLocation = MyBase.Columns("MemberGroupLimitedQtyByLocation")
            Me.columnMemberGroupLimitedQtyByMember = MyBase.Columns("MemberGroupLimitedQtyByMember")
            Me.columnMemberGroupResetQtyByLocation = MyBase.Columns("MemberGroupResetQtyByLocation")
            Me.columnMemberGroupResetQtyByMember = MyBase.Columns("MemberGroupResetQtyByMember")
            Me.columnMemberGroupIsEnableLimitedQty = MyBase.Columns("MemberGroupIsEnableLimitedQty")
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
            Me.columnStockCost = MyBase.Columns("StockCost")
            Me.columnSupplierPrice = MyBase.Columns("SupplierPrice")
            Me.columnSupplierRemark = MyBase.Columns("SupplierRemark")
        End Sub
        
    End Class
    
End Class

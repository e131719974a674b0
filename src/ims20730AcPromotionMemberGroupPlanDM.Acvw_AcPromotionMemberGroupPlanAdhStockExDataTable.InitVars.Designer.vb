Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionMemberGroupPlanAdhStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionMemberGroupPlanAdhStockExRow)
        
        Private columnAcPromotionMemberGroupPlanAdhStockID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        Private columnPOSPrice As Global.System.Data.DataColumn
        
        Private columnDiscountType As Global.System.Data.DataColumn
        
        Private columnDiscountValueLevel1 As Global.System.Data.DataColumn
        
        Private columnDiscountValueLevel2 As Global.System.Data.DataColumn
        
        Private columnDiscountValueLevel3 As Global.System.Data.DataColumn
        
        Private columnDiscountValueLevel4 As Global.System.Data.DataColumn
        
        Private columnDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDiscountRoundingMethod As Global.System.Data.DataColumn
        
        Private columnPOSPromoPrice As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhPromoMID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnIsApplyToAllMemberGroup As Global.System.Data.DataColumn
        
        Private columnIsApplyToAllItem As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountType As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel1 As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel2 As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel3 As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel4 As Global.System.Data.DataColumn
        
        Private columnBatchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnBatchConfirmBy As Global.System.Data.DataColumn
        
        Private columnBatchConfirmDate As Global.System.Data.DataColumn
        
        Private columnBatchIsCanceled As Global.System.Data.DataColumn
        
        Private columnBatchCancelBy As Global.System.Data.DataColumn
        
        Private columnBatchCancelDate As Global.System.Data.DataColumn
        
        Private columnSchBatchCreateBy As Global.System.Data.DataColumn
        
        Private columnSchBatchCreateDate As Global.System.Data.DataColumn
        
        Private columnSchBatchEditBy As Global.System.Data.DataColumn
        
        Private columnSchBatchEditDate As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhPromoMDesc As Global.System.Data.DataColumn
        
        Private columnSchPromoStartDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEndDate As Global.System.Data.DataColumn
        
        Private columnSchPromoIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnSchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnSchConfirmBy As Global.System.Data.DataColumn
        
        Private columnSchConfirmDate As Global.System.Data.DataColumn
        
        Private columnSchIsCanceled As Global.System.Data.DataColumn
        
        Private columnSchCancelBy As Global.System.Data.DataColumn
        
        Private columnSchCancelDate As Global.System.Data.DataColumn
        
        Private columnSchPromoCreateBy As Global.System.Data.DataColumn
        
        Private columnSchPromoCreateDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEditBy As Global.System.Data.DataColumn
        
        Private columnSchPromoEditDate As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanAdhMemGrpID As Global.System.Data.DataColumn
        
        Private columnAcCusGroupID As Global.System.Data.DataColumn
        
        Private columnMemCreateBy As Global.System.Data.DataColumn
        
        Private columnMemCreateDate As Global.System.Data.DataColumn
        
        Private columnMemEditBy As Global.System.Data.DataColumn
        
        Private columnMemEditDate As Global.System.Data.DataColumn
        
        Private columnAcCusGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockDescription2 As Global.System.Data.DataColumn
        
        Private columnStockUOMRate As Global.System.Data.DataColumn
        
        Private columnAcStockBrandID As Global.System.Data.DataColumn
        
        Private columnAcStockCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockGroupID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMemberGroupPlanAdhStockID = MyBase.Columns("AcPromotionMemberGroupPlanAdhStockID")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMBatchID")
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
            Me.columnAcPromotionMemberGroupPlanAdhPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMID")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchRefNo = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMBatchRefNo")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchDesc = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMBatchDesc")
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
            Me.columnAcPromotionMemberGroupPlanAdhPromoMDesc = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMDesc")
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
            Me.columnAcPromotionMemberGroupPlanAdhMemGrpID = MyBase.Columns("AcPromotionMemberGroupPlanAdhMemGrpID")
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

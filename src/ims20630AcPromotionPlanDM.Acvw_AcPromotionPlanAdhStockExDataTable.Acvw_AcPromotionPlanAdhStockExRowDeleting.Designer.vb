Imports System

Partial Public Class ims20630AcPromotionPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionPlanAdhStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionPlanAdhStockExRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionPlanAdhStockExRowDeleting As Acvw_AcPromotionPlanAdhStockExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionPlanAdhStockExRowDeleted As Acvw_AcPromotionPlanAdhStockExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_AcPromotionPlanAdhStockExRow(ByVal row As Acvw_AcPromotionPlanAdhStockExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcPromotionPlanAdhStockExRow( _
                    ByVal AcPromotionPlanAdhStockID As String,  _
                    ByVal AcPromotionPlanID As String,  _
                    ByVal AcPromotionPlanAdhPromoMBatchID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal POSPrice As Decimal,  _
                    ByVal DiscountType As String,  _
                    ByVal DiscountValue As Decimal,  _
                    ByVal DiscountRoundingMethod As String,  _
                    ByVal DiscountAmount As Decimal,  _
                    ByVal POSPromoPrice As Decimal,  _
                    ByVal DiscountTypeForMember As String,  _
                    ByVal DiscountValueForMember As Decimal,  _
                    ByVal DiscountAmountForMember As Decimal,  _
                    ByVal DiscountRoundingMethodForMember As String,  _
                    ByVal PosPromoMemberPrice As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcPromotionPlanAdhPromoMID As String,  _
                    ByVal AcPromotionPlanAdhPromoMBatchRefNo As String,  _
                    ByVal AcPromotionPlanAdhPromoMBatchDesc As String,  _
                    ByVal BatchIsConfirmed As String,  _
                    ByVal BatchConfirmBy As String,  _
                    ByVal BatchConfirmDate As Date,  _
                    ByVal BatchIsCanceled As String,  _
                    ByVal BatchCancelBy As String,  _
                    ByVal BatchCancelDate As Date,  _
                    ByVal SchBatchCreateBy As String,  _
                    ByVal SchBatchCreateDate As Date,  _
                    ByVal SchBatchEditBy As String,  _
                    ByVal SchBatchEditDate As Date,  _
                    ByVal AcPromotionPlanAdhPromoMDesc As String,  _
                    ByVal SchPromoStartDate As Date,  _
                    ByVal SchPromoEndDate As Date,  _
                    ByVal SchPromoDiscountType As String,  _
                    ByVal SchPromoDiscountValue As Decimal,  _
                    ByVal SchPromoDiscountRoundingMethod As String,  _
                    ByVal SchPromoIsAllDayEvent As String,  _
                    ByVal SchIsConfirmed As String,  _
                    ByVal SchConfirmBy As String,  _
                    ByVal SchConfirmDate As Date,  _
                    ByVal SchIsCanceled As String,  _
                    ByVal SchCancelBy As String,  _
                    ByVal SchCancelDate As Date,  _
                    ByVal SchPromoCreateBy As String,  _
                    ByVal SchPromoCreateDate As Date,  _
                    ByVal SchPromoEditBy As String,  _
                    ByVal SchPromoEditDate As Date,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockDescription2 As String,  _
                    ByVal StockUOMRate As Decimal,  _
                    ByVal AcStockBrandID As String,  _
                    ByVal AcStockCategoryID As String,  _
                    ByVal AcStockGroupID As String,  _
                    ByVal AcStockColorID As String,  _
                    ByVal AcStockSizeID As String,  _
                    ByVal AcStockUDGroup1ID As String,  _
                    ByVal AcStockUDGroup2ID As String,  _
                    ByVal AcStockUDGroup3ID As String,  _
                    ByVal AcStockUOMDesc As String,  _
                    ByVal AcStockBrandDesc As String,  _
                    ByVal AcStockCategoryDesc As String,  _
                    ByVal AcStockGroupDesc As String,  _
                    ByVal AcStockColorDesc As String,  _
                    ByVal AcStockSizeDesc As String,  _
                    ByVal AcStockUDGroup1Desc As String,  _
                    ByVal AcStockUDGroup2Desc As String,  _
                    ByVal AcStockUDGroup3Desc As String,  _
                    ByVal StockArticleNo As String,  _
                    ByVal StockCost As Decimal,  _
                    ByVal SupplierPrice As String,  _
                    ByVal SupplierRemark As String,  _
                    ByVal IsEnableLimitedQty As String,  _
                    ByVal LimitedQtyForMemberOnly As String,  _
                    ByVal LimitedQtyForPromotionPeriodOnly As String,  _
                    ByVal LimitedQty As Integer) As Acvw_AcPromotionPlanAdhStockExRow
            Dim rowAcvw_AcPromotionPlanAdhStockExRow As Acvw_AcPromotionPlanAdhStockExRow = CType(Me.NewRow,Acvw_AcPromotionPlanAdhStockExRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionPlanAdhStockID, AcPromotionPlanID, AcPromotionPlanAdhPromoMBatchID, AcCompanyID, StockBarcode, POSPrice, DiscountType, DiscountValue, DiscountRoundingMethod, DiscountAmount, POSPromoPrice, DiscountTypeForMember, DiscountValueForMember, DiscountAmountForMember, DiscountRoundingMethodForMember, PosPromoMemberPrice, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcPromotionPlanAdhPromoMID, AcPromotionPlanAdhPromoMBatchRefNo, AcPromotionPlanAdhPromoMBatchDesc, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate, SchBatchCreateBy, SchBatchCreateDate, SchBatchEditBy, SchBatchEditDate, AcPromotionPlanAdhPromoMDesc, SchPromoStartDate, SchPromoEndDate, SchPromoDiscountType, SchPromoDiscountValue, SchPromoDiscountRoundingMethod, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate, SchPromoCreateBy, SchPromoCreateDate, SchPromoEditBy, SchPromoEditDate, AcStockID, AcStockUOMID, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, AcStockUOMDesc, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockArticleNo, StockCost, SupplierPrice, SupplierRemark, IsEnableLimitedQty, LimitedQtyForMemberOnly, LimitedQtyForPromotionPeriodOnly, LimitedQty}
            rowAcvw_AcPromotionPlanAdhStockExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcPromotionPlanAdhStockExRow)
            Return rowAcvw_AcPromotionPlanAdhStockExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionPlanAdhStockID(ByVal AcPromotionPlanAdhStockID As String) As Acvw_AcPromotionPlanAdhStockExRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionPlanAdhStockID}),Acvw_AcPromotionPlanAdhStockExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcPromotionPlanAdhStockExDataTable = CType(MyBase.Clone,Acvw_AcPromotionPlanAdhStockExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcPromotionPlanAdhStockExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionPlanAdhStockID = MyBase.Columns("AcPromotionPlanAdhStockID")
            Me.columnAcPromotionPlanID = MyBase.Columns("AcPromotionPlanID")
            Me.columnAcPromotionPlanAdhPromoMBatchID = MyBase.Columns("AcPromotionPlanAdhPromoMBatchID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnDiscountValue = MyBase.Columns("DiscountValue")
            Me.columnDiscountRoundingMethod = MyBase.Columns("DiscountRoundingMethod")
            Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
            Me.columnPOSPromoPrice = MyBase.Columns("POSPromoPrice")
            Me.columnDiscountTypeForMember = MyBase.Columns("DiscountTypeForMember")
            Me.columnDiscountValueForMember = MyBase.Columns("DiscountValueForMember")
            Me.columnDiscountAmountForMember = MyBase.Columns("DiscountAmountForMember")
            Me.columnDiscountRoundingMethodForMember = MyBase.Columns("DiscountRoundingMethodForMember")
            Me.columnPosPromoMemberPrice = MyBase.Columns("PosPromoMemberPrice")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcPromotionPlanAdhPromoMID = MyBase.Columns("AcPromotionPlanAdhPromoMID")
            Me.columnAcPromotionPlanAdhPromoMBatchRefNo = MyBase.Columns("AcPromotionPlanAdhPromoMBatchRefNo")
            Me.columnAcPromotionPlanAdhPromoMBatchDesc = MyBase.Columns("AcPromotionPlanAdhPromoMBatchDesc")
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
            Me.columnAcPromotionPlanAdhPromoMDesc = MyBase.Columns("AcPromotionPlanAdhPromoMDesc")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoDiscountType = MyBase.Columns("SchPromoDiscountType")
            Me.columnSchPromoDiscountValue = MyBase.Columns("SchPromoDiscountValue")
            Me.columnSchPromoDiscountRoundingMethod = MyBase.Columns("SchPromoDiscountRoundingMethod")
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
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
            Me.columnStockCost = MyBase.Columns("StockCost")
            Me.columnSupplierPrice = MyBase.Columns("SupplierPrice")
            Me.columnSupplierRemark = MyBase.Columns("SupplierRemark")
            Me.columnIsEnableLimitedQty = MyBase.Columns("IsEnableLimitedQty")
            Me.columnLimitedQtyForMemberOnly = MyBase.Columns("LimitedQtyForMemberOnly")
            Me.columnLimitedQtyForPromotionPeriodOnly = MyBase.Columns("LimitedQtyForPromotionPeriodOnly")
            Me.columnLimitedQty = MyBase.Columns("LimitedQty")
        End Sub
        
    End Class
    
End Class

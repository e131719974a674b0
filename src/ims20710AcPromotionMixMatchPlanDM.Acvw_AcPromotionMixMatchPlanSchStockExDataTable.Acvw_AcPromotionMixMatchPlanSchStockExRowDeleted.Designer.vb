Option Strict Off
Option Explicit On

Partial Public Class ims20710AcPromotionMixMatchPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionMixMatchPlanSchStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionMixMatchPlanSchStockExRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionMixMatchPlanSchStockExRowDeleted As Acvw_AcPromotionMixMatchPlanSchStockExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_AcPromotionMixMatchPlanSchStockExRow(ByVal row As Acvw_AcPromotionMixMatchPlanSchStockExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcPromotionMixMatchPlanSchStockExRow( _
                    ByVal AcPromotionMixMatchPlanSchStockID As String,  _
                    ByVal AcPromotionMixMatchPlanID As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMBatchID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMID As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMBatchDesc As String,  _
                    ByVal MixMatchQty As Integer,  _
                    ByVal MixMatchDiscountType As String,  _
                    ByVal MixMatchDiscountValue As Decimal,  _
                    ByVal MixMatchDiscountMethod As String,  _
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
                    ByVal AcPromotionMixMatchPlanSchPromoMDesc As String,  _
                    ByVal SchPromoStartDate As Date,  _
                    ByVal SchPromoEndDate As Date,  _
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
                    ByVal MixMatchIsEnableLimitedQty As String,  _
                    ByVal MixMatchLimitedQtyForMemberOnly As String,  _
                    ByVal MixMatchLimitedQtyForPromotionPeriodOnly As String,  _
                    ByVal MixMatchLimitedQty As Integer,  _
                    ByVal MixMatchDiscountOptionForFixedAmountMethod As String) As Acvw_AcPromotionMixMatchPlanSchStockExRow
            Dim rowAcvw_AcPromotionMixMatchPlanSchStockExRow As Acvw_AcPromotionMixMatchPlanSchStockExRow = CType(Me.NewRow,Acvw_AcPromotionMixMatchPlanSchStockExRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMixMatchPlanSchStockID, AcPromotionMixMatchPlanID, AcPromotionMixMatchPlanSchPromoMBatchID, AcCompanyID, StockBarcode, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcPromotionMixMatchPlanSchPromoMID, AcPromotionMixMatchPlanSchPromoMBatchRefNo, AcPromotionMixMatchPlanSchPromoMBatchDesc, MixMatchQty, MixMatchDiscountType, MixMatchDiscountValue, MixMatchDiscountMethod, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate, SchBatchCreateBy, SchBatchCreateDate, SchBatchEditBy, SchBatchEditDate, AcPromotionMixMatchPlanSchPromoMDesc, SchPromoStartDate, SchPromoEndDate, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate, SchPromoCreateBy, SchPromoCreateDate, SchPromoEditBy, SchPromoEditDate, AcStockID, AcStockUOMID, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, AcStockUOMDesc, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockArticleNo, StockCost, SupplierPrice, SupplierRemark, MixMatchIsEnableLimitedQty, MixMatchLimitedQtyForMemberOnly, MixMatchLimitedQtyForPromotionPeriodOnly, MixMatchLimitedQty, MixMatchDiscountOptionForFixedAmountMethod}
            rowAcvw_AcPromotionMixMatchPlanSchStockExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcPromotionMixMatchPlanSchStockExRow)
            Return rowAcvw_AcPromotionMixMatchPlanSchStockExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMixMatchPlanSchStockID(ByVal AcPromotionMixMatchPlanSchStockID As String) As Acvw_AcPromotionMixMatchPlanSchStockExRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMixMatchPlanSchStockID}),Acvw_AcPromotionMixMatchPlanSchStockExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcPromotionMixMatchPlanSchStockExDataTable = CType(MyBase.Clone,Acvw_AcPromotionMixMatchPlanSchStockExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcPromotionMixMatchPlanSchStockExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMixMatchPlanSchStockID = MyBase.Columns("AcPromotionMixMatchPlanSchStockID")
            Me.columnAcPromotionMixMatchPlanID = MyBase.Columns("AcPromotionMixMatchPlanID")
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchID = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMBatchID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcPromotionMixMatchPlanSchPromoMID = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMID")
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMBatchDesc")
            Me.columnMixMatchQty = MyBase.Columns("MixMatchQty")
            Me.columnMixMatchDiscountType = MyBase.Columns("MixMatchDiscountType")
            Me.columnMixMatchDiscountValue = MyBase.Columns("MixMatchDiscountValue")
            Me.columnMixMatchDiscountMethod = MyBase.Columns("MixMatchDiscountMethod")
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
            Me.columnAcPromotionMixMatchPlanSchPromoMDesc = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMDesc")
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
            Me.columnMixMatchIsEnableLimitedQty = MyBase.Columns("MixMatchIsEnableLimitedQty")
            Me.columnMixMatchLimitedQtyForMemberOnly = MyBase.Columns("MixMatchLimitedQtyForMemberOnly")
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly = MyBase.Columns("MixMatchLimitedQtyForPromotionPeriodOnly")
            Me.columnMixMatchLimitedQty = MyBase.Columns("MixMatchLimitedQty")
            Me.columnMixMatchDiscountOptionForFixedAmountMethod = MyBase.Columns("MixMatchDiscountOptionForFixedAmountMethod")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20750AcPromotionBuyAndFreePlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionBuyAndFreePlanSchStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionBuyAndFreePlanSchStockExRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionBuyAndFreePlanSchStockExRowDeleted As Acvw_AcPromotionBuyAndFreePlanSchStockExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_AcPromotionBuyAndFreePlanSchStockExRow(ByVal row As Acvw_AcPromotionBuyAndFreePlanSchStockExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcPromotionBuyAndFreePlanSchStockExRow( _
                    ByVal AcPromotionBuyAndFreePlanSchStockID As String,  _
                    ByVal AcPromotionBuyAndFreePlanID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal QuantityBuy As Integer,  _
                    ByVal QuantityFree As Integer,  _
                    ByVal StockBarcodeFree As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchDesc As String,  _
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
                    ByVal AcPromotionBuyAndFreePlanSchPromoMDesc As String,  _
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
                    ByVal StockArticleNoFree As String,  _
                    ByVal StockCostFree As Decimal,  _
                    ByVal SupplierPrice As String,  _
                    ByVal SupplierRemark As String) As Acvw_AcPromotionBuyAndFreePlanSchStockExRow
            Dim rowAcvw_AcPromotionBuyAndFreePlanSchStockExRow As Acvw_AcPromotionBuyAndFreePlanSchStockExRow = CType(Me.NewRow,Acvw_AcPromotionBuyAndFreePlanSchStockExRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionBuyAndFreePlanSchStockID, AcPromotionBuyAndFreePlanID, AcPromotionBuyAndFreePlanSchPromoMBatchID, AcCompanyID, StockBarcode, QuantityBuy, QuantityFree, StockBarcodeFree, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcPromotionBuyAndFreePlanSchPromoMID, AcPromotionBuyAndFreePlanSchPromoMBatchRefNo, AcPromotionBuyAndFreePlanSchPromoMBatchDesc, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate, SchBatchCreateBy, SchBatchCreateDate, SchBatchEditBy, SchBatchEditDate, AcPromotionBuyAndFreePlanSchPromoMDesc, SchPromoStartDate, SchPromoEndDate, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate, SchPromoCreateBy, SchPromoCreateDate, SchPromoEditBy, SchPromoEditDate, AcStockID, AcStockUOMID, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, AcStockUOMDesc, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockArticleNo, StockCost, StockArticleNoFree, StockCostFree, SupplierPrice, SupplierRemark}
            rowAcvw_AcPromotionBuyAndFreePlanSchStockExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcPromotionBuyAndFreePlanSchStockExRow)
            Return rowAcvw_AcPromotionBuyAndFreePlanSchStockExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionBuyAndFreePlanSchStockID(ByVal AcPromotionBuyAndFreePlanSchStockID As String) As Acvw_AcPromotionBuyAndFreePlanSchStockExRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionBuyAndFreePlanSchStockID}),Acvw_AcPromotionBuyAndFreePlanSchStockExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcPromotionBuyAndFreePlanSchStockExDataTable = CType(MyBase.Clone,Acvw_AcPromotionBuyAndFreePlanSchStockExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcPromotionBuyAndFreePlanSchStockExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionBuyAndFreePlanSchStockID = MyBase.Columns("AcPromotionBuyAndFreePlanSchStockID")
            Me.columnAcPromotionBuyAndFreePlanID = MyBase.Columns("AcPromotionBuyAndFreePlanID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnQuantityBuy = MyBase.Columns("QuantityBuy")
            Me.columnQuantityFree = MyBase.Columns("QuantityFree")
            Me.columnStockBarcodeFree = MyBase.Columns("StockBarcodeFree")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchRefNo")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchDesc")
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
            Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMDesc")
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
            Me.columnStockArticleNoFree = MyBase.Columns("StockArticleNoFree")
            Me.columnStockCostFree = MyBase.Columns("StockCostFree")
            Me.columnSupplierPrice = MyBase.Columns("SupplierPrice")
            Me.columnSupplierRemark = MyBase.Columns("SupplierRemark")
        End Sub
        
    End Class
    
End Class

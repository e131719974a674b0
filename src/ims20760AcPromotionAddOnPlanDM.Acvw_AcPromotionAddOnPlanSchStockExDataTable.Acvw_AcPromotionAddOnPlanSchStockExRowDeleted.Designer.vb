Option Strict Off
Option Explicit On

Partial Public Class ims20760AcPromotionAddOnPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionAddOnPlanSchStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionAddOnPlanSchStockExRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionAddOnPlanSchStockExRowDeleted As Acvw_AcPromotionAddOnPlanSchStockExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_AcPromotionAddOnPlanSchStockExRow(ByVal row As Acvw_AcPromotionAddOnPlanSchStockExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcPromotionAddOnPlanSchStockExRow( _
                    ByVal AcPromotionAddOnPlanSchStockID As String,  _
                    ByVal AcPromotionAddOnPlanID As String,  _
                    ByVal AcPromotionAddOnPlanSchPromoMBatchID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal StockBarcodeAddOn As String,  _
                    ByVal POSPrice As Decimal,  _
                    ByVal DiscountType As String,  _
                    ByVal DiscountValue As Decimal,  _
                    ByVal DiscountAmount As Decimal,  _
                    ByVal DiscountRoundingMethod As String,  _
                    ByVal POSPromoPrice As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcPromotionAddOnPlanSchPromoMID As String,  _
                    ByVal AcPromotionAddOnPlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionAddOnPlanSchPromoMBatchDesc As String,  _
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
                    ByVal AcPromotionAddOnPlanSchPromoMDesc As String,  _
                    ByVal SchPromoStartDate As Date,  _
                    ByVal SchPromoEndDate As Date,  _
                    ByVal SchPromoIsAllDayEvent As String,  _
                    ByVal SchPromoDiscountType As String,  _
                    ByVal SchPromoDiscountValue As Decimal,  _
                    ByVal SchPromoDiscountRoundingMethod As String,  _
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
                    ByVal SupplierRemark As String) As Acvw_AcPromotionAddOnPlanSchStockExRow
            Dim rowAcvw_AcPromotionAddOnPlanSchStockExRow As Acvw_AcPromotionAddOnPlanSchStockExRow = CType(Me.NewRow,Acvw_AcPromotionAddOnPlanSchStockExRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionAddOnPlanSchStockID, AcPromotionAddOnPlanID, AcPromotionAddOnPlanSchPromoMBatchID, AcCompanyID, StockBarcode, StockBarcodeAddOn, POSPrice, DiscountType, DiscountValue, DiscountAmount, DiscountRoundingMethod, POSPromoPrice, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcPromotionAddOnPlanSchPromoMID, AcPromotionAddOnPlanSchPromoMBatchRefNo, AcPromotionAddOnPlanSchPromoMBatchDesc, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate, SchBatchCreateBy, SchBatchCreateDate, SchBatchEditBy, SchBatchEditDate, AcPromotionAddOnPlanSchPromoMDesc, SchPromoStartDate, SchPromoEndDate, SchPromoIsAllDayEvent, SchPromoDiscountType, SchPromoDiscountValue, SchPromoDiscountRoundingMethod, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate, SchPromoCreateBy, SchPromoCreateDate, SchPromoEditBy, SchPromoEditDate, AcStockID, AcStockUOMID, StockDescription1, StockDescription2, StockUOMRate, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, AcStockUOMDesc, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockArticleNo, StockCost, SupplierPrice, SupplierRemark}
            rowAcvw_AcPromotionAddOnPlanSchStockExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcPromotionAddOnPlanSchStockExRow)
            Return rowAcvw_AcPromotionAddOnPlanSchStockExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionAddOnPlanSchStockID(ByVal AcPromotionAddOnPlanSchStockID As String) As Acvw_AcPromotionAddOnPlanSchStockExRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionAddOnPlanSchStockID}),Acvw_AcPromotionAddOnPlanSchStockExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcPromotionAddOnPlanSchStockExDataTable = CType(MyBase.Clone,Acvw_AcPromotionAddOnPlanSchStockExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcPromotionAddOnPlanSchStockExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionAddOnPlanSchStockID = MyBase.Columns("AcPromotionAddOnPlanSchStockID")
            Me.columnAcPromotionAddOnPlanID = MyBase.Columns("AcPromotionAddOnPlanID")
            Me.columnAcPromotionAddOnPlanSchPromoMBatchID = MyBase.Columns("AcPromotionAddOnPlanSchPromoMBatchID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnStockBarcodeAddOn = MyBase.Columns("StockBarcodeAddOn")
            Me.columnPOSPrice = MyBase.Columns("POSPrice")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnDiscountValue = MyBase.Columns("DiscountValue")
            Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
            Me.columnDiscountRoundingMethod = MyBase.Columns("DiscountRoundingMethod")
            Me.columnPOSPromoPrice = MyBase.Columns("POSPromoPrice")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcPromotionAddOnPlanSchPromoMID = MyBase.Columns("AcPromotionAddOnPlanSchPromoMID")
            Me.columnAcPromotionAddOnPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionAddOnPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionAddOnPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionAddOnPlanSchPromoMBatchDesc")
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
            Me.columnAcPromotionAddOnPlanSchPromoMDesc = MyBase.Columns("AcPromotionAddOnPlanSchPromoMDesc")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnSchPromoDiscountType = MyBase.Columns("SchPromoDiscountType")
            Me.columnSchPromoDiscountValue = MyBase.Columns("SchPromoDiscountValue")
            Me.columnSchPromoDiscountRoundingMethod = MyBase.Columns("SchPromoDiscountRoundingMethod")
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
        End Sub
        
    End Class
    
End Class

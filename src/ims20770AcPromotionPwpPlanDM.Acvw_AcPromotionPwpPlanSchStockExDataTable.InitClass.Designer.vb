Partial Public Class ims20770AcPromotionPwpPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionPwpPlanSchStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionPwpPlanSchStockExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionPwpPlanSchStockID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchStockID)
            Me.columnAcPromotionPwpPlanID = New Global.System.Data.DataColumn("AcPromotionPwpPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanID)
            Me.columnAcPromotionPwpPlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnPOSPrice = New Global.System.Data.DataColumn("POSPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPrice)
            Me.columnDiscountType = New Global.System.Data.DataColumn("DiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountType)
            Me.columnDiscountValue = New Global.System.Data.DataColumn("DiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountValue)
            Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmount)
            Me.columnDiscountRoundingMethod = New Global.System.Data.DataColumn("DiscountRoundingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountRoundingMethod)
            Me.columnPOSPromoPrice = New Global.System.Data.DataColumn("POSPromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPromoPrice)
            Me.columnPwpValidAmount = New Global.System.Data.DataColumn("PwpValidAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpValidAmount)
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
            Me.columnAcPromotionPwpPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMID)
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo)
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchDesc)
            Me.columnBatchIsConfirmed = New Global.System.Data.DataColumn("BatchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsConfirmed)
            Me.columnBatchConfirmBy = New Global.System.Data.DataColumn("BatchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmBy)
            Me.columnBatchConfirmDate = New Global.System.Data.DataColumn("BatchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmDate)
            Me.columnBatchIsCanceled = New Global.System.Data.DataColumn("BatchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsCanceled)
            Me.columnBatchCancelBy = New Global.System.Data.DataColumn("BatchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelBy)
            Me.columnBatchCancelDate = New Global.System.Data.DataColumn("BatchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelDate)
            Me.columnSchBatchCreateBy = New Global.System.Data.DataColumn("SchBatchCreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchBatchCreateBy)
            Me.columnSchBatchCreateDate = New Global.System.Data.DataColumn("SchBatchCreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchBatchCreateDate)
            Me.columnSchBatchEditBy = New Global.System.Data.DataColumn("SchBatchEditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchBatchEditBy)
            Me.columnSchBatchEditDate = New Global.System.Data.DataColumn("SchBatchEditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchBatchEditDate)
            Me.columnAcPromotionPwpPlanSchPromoMDesc = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMDesc)
            Me.columnSchPromoStartDate = New Global.System.Data.DataColumn("SchPromoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoStartDate)
            Me.columnSchPromoEndDate = New Global.System.Data.DataColumn("SchPromoEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEndDate)
            Me.columnSchPromoIsAllDayEvent = New Global.System.Data.DataColumn("SchPromoIsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoIsAllDayEvent)
            Me.columnSchPromoDiscountType = New Global.System.Data.DataColumn("SchPromoDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountType)
            Me.columnSchPromoDiscountValue = New Global.System.Data.DataColumn("SchPromoDiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountValue)
            Me.columnSchPromoDiscountRoundingMethod = New Global.System.Data.DataColumn("SchPromoDiscountRoundingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountRoundingMethod)
            Me.columnSchPromoPwpValidAmount = New Global.System.Data.DataColumn("SchPromoPwpValidAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoPwpValidAmount)
            Me.columnSchPromoPwpQtyForDifferentItem = New Global.System.Data.DataColumn("SchPromoPwpQtyForDifferentItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoPwpQtyForDifferentItem)
            Me.columnSchPromoPwpQtyForSameItem = New Global.System.Data.DataColumn("SchPromoPwpQtyForSameItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoPwpQtyForSameItem)
            Me.columnSchIsConfirmed = New Global.System.Data.DataColumn("SchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsConfirmed)
            Me.columnSchConfirmBy = New Global.System.Data.DataColumn("SchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmBy)
            Me.columnSchConfirmDate = New Global.System.Data.DataColumn("SchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmDate)
            Me.columnSchIsCanceled = New Global.System.Data.DataColumn("SchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsCanceled)
            Me.columnSchCancelBy = New Global.System.Data.DataColumn("SchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelBy)
            Me.columnSchCancelDate = New Global.System.Data.DataColumn("SchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelDate)
            Me.columnSchPromoCreateBy = New Global.System.Data.DataColumn("SchPromoCreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoCreateBy)
            Me.columnSchPromoCreateDate = New Global.System.Data.DataColumn("SchPromoCreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoCreateDate)
            Me.columnSchPromoEditBy = New Global.System.Data.DataColumn("SchPromoEditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEditBy)
            Me.columnSchPromoEditDate = New Global.System.Data.DataColumn("SchPromoEditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEditDate)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockDescription2 = New Global.System.Data.DataColumn("StockDescription2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription2)
            Me.columnStockUOMRate = New Global.System.Data.DataColumn("StockUOMRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockUOMRate)
            Me.columnAcStockBrandID = New Global.System.Data.DataColumn("AcStockBrandID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandID)
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
            Me.columnAcStockGroupID = New Global.System.Data.DataColumn("AcStockGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupID)
            Me.columnAcStockColorID = New Global.System.Data.DataColumn("AcStockColorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorID)
            Me.columnAcStockSizeID = New Global.System.Data.DataColumn("AcStockSizeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeID)
            Me.columnAcStockUDGroup1ID = New Global.System.Data.DataColumn("AcStockUDGroup1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1ID)
            Me.columnAcStockUDGroup2ID = New Global.System.Data.DataColumn("AcStockUDGroup2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2ID)
            Me.columnAcStockUDGroup3ID = New Global.System.Data.DataColumn("AcStockUDGroup3ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3ID)
            Me.columnAcStockUOMDesc = New Global.System.Data.DataColumn("AcStockUOMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMDesc)
            Me.columnAcStockBrandDesc = New Global.System.Data.DataColumn("AcStockBrandDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandDesc)
            Me.columnAcStockCategoryDesc = New Global.System.Data.DataColumn("AcStockCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryDesc)
            Me.columnAcStockGroupDesc = New Global.System.Data.DataColumn("AcStockGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupDesc)
            Me.columnAcStockColorDesc = New Global.System.Data.DataColumn("AcStockColorDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockColorDesc)
            Me.columnAcStockSizeDesc = New Global.System.Data.DataColumn("AcStockSizeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockSizeDesc)
            Me.columnAcStockUDGroup1Desc = New Global.System.Data.DataColumn("AcStockUDGroup1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1Desc)
            Me.columnAcStockUDGroup2Desc = New Global.System.Data.DataColumn("AcStockUDGroup2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2Desc)
            Me.columnAcStockUDGroup3Desc = New Global.System.Data.DataColumn("AcStockUDGroup3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3Desc)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            Me.columnStockCost = New Global.System.Data.DataColumn("StockCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCost)
            Me.columnSupplierPrice = New Global.System.Data.DataColumn("SupplierPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierPrice)
            Me.columnSupplierRemark = New Global.System.Data.DataColumn("SupplierRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierRemark)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_AcPromotionPwpPlanSchStockEx", New Global.System.Data.DataColumn() {Me.columnAcPromotionPwpPlanSchStockID}, true))
            Me.columnAcPromotionPwpPlanSchStockID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchStockID.Unique = true
            Me.columnAcPromotionPwpPlanSchStockID.MaxLength = 40
            Me.columnAcPromotionPwpPlanID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanID.MaxLength = 40
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnStockBarcode.AllowDBNull = false
            Me.columnStockBarcode.MaxLength = 40
            Me.columnPOSPrice.AllowDBNull = false
            Me.columnDiscountType.AllowDBNull = false
            Me.columnDiscountType.MaxLength = 1
            Me.columnDiscountValue.AllowDBNull = false
            Me.columnDiscountAmount.AllowDBNull = false
            Me.columnDiscountRoundingMethod.AllowDBNull = false
            Me.columnDiscountRoundingMethod.MaxLength = 20
            Me.columnPOSPromoPrice.AllowDBNull = false
            Me.columnPwpValidAmount.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMID.MaxLength = 40
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnBatchIsConfirmed.AllowDBNull = false
            Me.columnBatchIsConfirmed.MaxLength = 1
            Me.columnBatchConfirmBy.MaxLength = 20
            Me.columnBatchIsCanceled.AllowDBNull = false
            Me.columnBatchIsCanceled.MaxLength = 1
            Me.columnBatchCancelBy.MaxLength = 20
            Me.columnSchBatchCreateBy.MaxLength = 20
            Me.columnSchBatchEditBy.MaxLength = 20
            Me.columnAcPromotionPwpPlanSchPromoMDesc.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMDesc.MaxLength = 100
            Me.columnSchPromoStartDate.AllowDBNull = false
            Me.columnSchPromoEndDate.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.MaxLength = 1
            Me.columnSchPromoDiscountType.AllowDBNull = false
            Me.columnSchPromoDiscountType.MaxLength = 1
            Me.columnSchPromoDiscountValue.AllowDBNull = false
            Me.columnSchPromoDiscountRoundingMethod.AllowDBNull = false
            Me.columnSchPromoDiscountRoundingMethod.MaxLength = 20
            Me.columnSchPromoPwpValidAmount.AllowDBNull = false
            Me.columnSchPromoPwpQtyForDifferentItem.AllowDBNull = false
            Me.columnSchPromoPwpQtyForSameItem.AllowDBNull = false
            Me.columnSchIsConfirmed.AllowDBNull = false
            Me.columnSchIsConfirmed.MaxLength = 1
            Me.columnSchConfirmBy.MaxLength = 20
            Me.columnSchIsCanceled.AllowDBNull = false
            Me.columnSchIsCanceled.MaxLength = 1
            Me.columnSchCancelBy.MaxLength = 20
            Me.columnSchPromoCreateBy.MaxLength = 20
            Me.columnSchPromoEditBy.MaxLength = 20
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockDescription2.MaxLength = 100
            Me.columnAcStockBrandID.MaxLength = 20
            Me.columnAcStockCategoryID.MaxLength = 20
            Me.columnAcStockGroupID.MaxLength = 20
            Me.columnAcStockColorID.MaxLength = 20
            Me.columnAcStockSizeID.MaxLength = 20
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnAcStockUOMDesc.MaxLength = 100
            Me.columnAcStockBrandDesc.MaxLength = 100
            Me.columnAcStockCategoryDesc.MaxLength = 100
            Me.columnAcStockGroupDesc.MaxLength = 100
            Me.columnAcStockColorDesc.MaxLength = 100
            Me.columnAcStockSizeDesc.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnStockArticleNo.Caption = "Article No"
            Me.columnStockArticleNo.MaxLength = 40
            Me.columnStockCost.Caption = "Cost"
            Me.columnSupplierPrice.Caption = "Supplier Price"
            Me.columnSupplierRemark.Caption = "Supplier Remark"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_AcPromotionPwpPlanSchStockExRow() As Acvw_AcPromotionPwpPlanSchStockExRow
            Return CType(Me.NewRow,Acvw_AcPromotionPwpPlanSchStockExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_AcPromotionPwpPlanSchStockExRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_AcPromotionPwpPlanSchStockExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_AcPromotionPwpPlanSchStockExRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_AcPromotionPwpPlanSchStockExRowChanged(Me, New Acvw_AcPromotionPwpPlanSchStockExRowChangeEvent(CType(e.Row,Acvw_AcPromotionPwpPlanSchStockExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_AcPromotionPwpPlanSchStockExRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_AcPromotionPwpPlanSchStockExRowChanging(Me, New Acvw_AcPromotionPwpPlanSchStockExRowChangeEvent(CType(e.Row,Acvw_AcPromotionPwpPlanSchStockExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_AcPromotionPwpPlanSchStockExRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_AcPromotionPwpPlanSchStockExRowDeleted(Me, New Acvw_AcPromotionPwpPlanSchStockExRowChangeEvent(CType(e.Row,Acvw_AcPromotionPwpPlanSchStockExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_AcPromotionPwpPlanSchStockExRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_AcPromotionPwpPlanSchStockExRowDeleting(Me, New Acvw_AcPromotionPwpPlanSchStockExRowChangeEvent(CType(e.Row,Acvw_AcPromotionPwpPlanSchStockExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_AcPromotionPwpPlanSchStockExRow(ByVal row As Acvw_AcPromotionPwpPlanSchStockExRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20770AcPromotionPwpPlanDM = New ims20770AcPromotionPwpPlanDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_AcPromotionPwpPlanSchStockExDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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

Option Strict Off
Option Explicit On

Partial Public Class ims20732AcPromotionMemberGroupAdhStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMemberGroupPlanAdhStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanAdhStockRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' This binds each field to a column that already exists in the table, looked up by
            ' name. The names must match InitClass exactly. A name that is not found leaves its
            ' field Nothing, and any typed accessor that uses that field then fails.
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
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
            Me.columnStockCost = MyBase.Columns("StockCost")
            Me.columnSupplierPrice = MyBase.Columns("SupplierPrice")
            Me.columnSupplierRemark = MyBase.Columns("SupplierRemark")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionMemberGroupPlanAdhStockID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanAdhStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanAdhStockID)
            Me.columnAcPromotionMemberGroupPlanID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanID)
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanAdhPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            ' Money values and the UOM rate are Decimal, so discount and price arithmetic on them
            ' avoids binary floating-point rounding.
            Me.columnPOSPrice = New Global.System.Data.DataColumn("POSPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPrice)
            Me.columnDiscountType = New Global.System.Data.DataColumn("DiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountType)
            Me.columnDiscountValueLevel1 = New Global.System.Data.DataColumn("DiscountValueLevel1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountValueLevel1)
            Me.columnDiscountValueLevel2 = New Global.System.Data.DataColumn("DiscountValueLevel2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountValueLevel2)
            Me.columnDiscountValueLevel3 = New Global.System.Data.DataColumn("DiscountValueLevel3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountValueLevel3)
            Me.columnDiscountValueLevel4 = New Global.System.Data.DataColumn("DiscountValueLevel4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountValueLevel4)
            Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmount)
            Me.columnDiscountRoundingMethod = New Global.System.Data.DataColumn("DiscountRoundingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountRoundingMethod)
            Me.columnPOSPromoPrice = New Global.System.Data.DataColumn("POSPromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSPromoPrice)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is an Integer and is required on every row.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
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
            Me.columnLimitedQtyByLocation = New Global.System.Data.DataColumn("LimitedQtyByLocation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQtyByLocation)
            Me.columnLimitedQtyByMember = New Global.System.Data.DataColumn("LimitedQtyByMember", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQtyByMember)
            Me.columnResetQtyByLocation = New Global.System.Data.DataColumn("ResetQtyByLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResetQtyByLocation)
            Me.columnResetQtyByMember = New Global.System.Data.DataColumn("ResetQtyByMember", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResetQtyByMember)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            Me.columnStockCost = New Global.System.Data.DataColumn("StockCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCost)
            ' SupplierPrice is held as text, unlike StockCost and the other price columns, which
            ' are Decimal. Numeric sorting or arithmetic on it needs a conversion first.
            Me.columnSupplierPrice = New Global.System.Data.DataColumn("SupplierPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierPrice)
            Me.columnSupplierRemark = New Global.System.Data.DataColumn("SupplierRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierRemark)
            ' The True argument makes this constraint the table's primary key, which lets
            ' Rows.Find look up rows by this ID. Adding a second row with an existing ID raises a
            ' ConstraintException while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionMemberGroupPlanAdhStock", New Global.System.Data.DataColumn() {Me.columnAcPromotionMemberGroupPlanAdhStockID}, true))
            ' Columns with AllowDBNull False reject a row that leaves them null. The ID, plan,
            ' batch, company, barcode, prices, discount values, rounding method, Stamp and the
            ' limit/reset columns must all be set before a row is added.
            Me.columnAcPromotionMemberGroupPlanAdhStockID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanAdhStockID.Unique = true
            ' On a string column, MaxLength makes assigning a longer value throw. The limits here
            ' are 40 for IDs and barcode, 20 for codes and user names, and 100 for descriptions.
            Me.columnAcPromotionMemberGroupPlanAdhStockID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnStockBarcode.AllowDBNull = false
            Me.columnStockBarcode.MaxLength = 40
            Me.columnPOSPrice.AllowDBNull = false
            Me.columnDiscountType.AllowDBNull = false
            ' DiscountType is limited to a single character, so it can only hold a one-character
            ' code.
            Me.columnDiscountType.MaxLength = 1
            Me.columnDiscountValueLevel1.AllowDBNull = false
            Me.columnDiscountValueLevel2.AllowDBNull = false
            Me.columnDiscountValueLevel3.AllowDBNull = false
            Me.columnDiscountValueLevel4.AllowDBNull = false
            Me.columnDiscountAmount.AllowDBNull = false
            Me.columnDiscountRoundingMethod.AllowDBNull = false
            Me.columnDiscountRoundingMethod.MaxLength = 20
            Me.columnPOSPromoPrice.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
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
            ' The quantity limits are required but default to 0, and the two reset flags default
            ' to "N". A new row therefore passes the null check without these being set.
            Me.columnLimitedQtyByLocation.AllowDBNull = false
            Me.columnLimitedQtyByLocation.DefaultValue = CType(0,Integer)
            Me.columnLimitedQtyByMember.AllowDBNull = false
            Me.columnLimitedQtyByMember.DefaultValue = CType(0,Integer)
            Me.columnResetQtyByLocation.AllowDBNull = false
            Me.columnResetQtyByLocation.DefaultValue = CType("N",String)
            ' Both reset flags hold a single character. Any code assigned to them must be one
            ' character long.
            Me.columnResetQtyByLocation.MaxLength = 1
            Me.columnResetQtyByMember.AllowDBNull = false
            Me.columnResetQtyByMember.DefaultValue = CType("N",String)
            Me.columnResetQtyByMember.MaxLength = 1
            ' Captions only change the header text shown by bound controls. Code still refers to
            ' these columns by their column names.
            Me.columnStockArticleNo.Caption = "Article No"
            Me.columnStockArticleNo.MaxLength = 40
            Me.columnStockCost.Caption = "Cost"
            Me.columnSupplierPrice.Caption = "Supplier Price"
            Me.columnSupplierRemark.Caption = "Supplier Remark"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionMemberGroupPlanAdhStockRow() As AcPromotionMemberGroupPlanAdhStockRow
            ' The returned row is detached. It has no row state in the table until it is passed to
            ' Rows.Add, which is also where the null and length rules are checked.
            Return CType(Me.NewRow,AcPromotionMemberGroupPlanAdhStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The table calls this for every row it creates, including rows that are loaded or
            ' merged in. That is why the casts to the typed row elsewhere in this class hold.
            Return New AcPromotionMemberGroupPlanAdhStockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionMemberGroupPlanAdhStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable RowChanged listeners see the change
            ' before handlers of the typed event.
            MyBase.OnRowChanged(e)
            ' The check skips building the typed event arguments when nothing is subscribed.
            ' Raising the event with no handlers would do nothing anyway.
            If (Not (Me.AcPromotionMemberGroupPlanAdhStockRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMemberGroupPlanAdhStockRowChanged(Me, New AcPromotionMemberGroupPlanAdhStockRowChangeEvent(CType(e.Row,AcPromotionMemberGroupPlanAdhStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed RowChanging event fires after the base RowChanging. An exception thrown by
            ' either one cancels the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionMemberGroupPlanAdhStockRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionMemberGroupPlanAdhStockRowChanging(Me, New AcPromotionMemberGroupPlanAdhStockRowChangeEvent(CType(e.Row,AcPromotionMemberGroupPlanAdhStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time RowDeleted fires, the row is marked Deleted. Reading its current values
            ' in a handler throws, but its Original version can still be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionMemberGroupPlanAdhStockRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMemberGroupPlanAdhStockRowDeleted(Me, New AcPromotionMemberGroupPlanAdhStockRowChangeEvent(CType(e.Row,AcPromotionMemberGroupPlanAdhStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' During RowDeleting the row still holds its current values, so handlers that need the
            ' data should read it here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPromotionMemberGroupPlanAdhStockRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPromotionMemberGroupPlanAdhStockRowDeleting(Me, New AcPromotionMemberGroupPlanAdhStockRowChangeEvent(CType(e.Row,AcPromotionMemberGroupPlanAdhStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionMemberGroupPlanAdhStockRow(ByVal row As AcPromotionMemberGroupPlanAdhStockRow)
            ' Rows.Remove takes the row out of the table entirely, so an adapter update sends no
            ' delete for it. Use the row's Delete method when the removal must reach the database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This describes the table's XML shape for XmlSerializer. The XmlSchemaProvider
            ' attribute on the table type points at this method. A new data set is built only to
            ' get its schema and namespace.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20732AcPromotionMemberGroupAdhStockWizardDM = New ims20732AcPromotionMemberGroupAdhStockWizardDM()
            ' The element content allows any number of inline XML Schema elements (zero up to
            ' unbounded), then at least one diffgram element. Both are processed laxly, so unknown
            ' content is accepted without failing validation.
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
            ' These fixed attributes carry the data set's namespace and the table type name. The
            ' reader uses them to tie the XML back to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPromotionMemberGroupPlanAdhStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Every schema already in the set under this target namespace is serialized
                    ' into s2 and compared byte for byte with the data-set schema in s1. A match
                    ' means the same schema was added earlier, so the type is returned without
                    ' adding it a second time.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema. Truncating it first keeps bytes
                        ' from a longer earlier schema from trailing into this comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first as a cheap filter. Only schemas of the
                        ' same byte count go on to the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' This loop stops at the first differing byte. s1 ends up at its end
                            ' only when every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This runs on the early Return inside the loop as well, so both streams are
                    ' closed whichever way the method leaves.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no schema with this target namespace exists yet, or when none
            ' of them matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPromotionMemberGroupPlanAdhStockGroupDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanAdhStockGroupRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPromotionMemberGroupPlanAdhStockGroup"
            ' BeginInit and EndInit wrap the column setup so that the table finishes initializing
            ' only after all columns and constraints have been added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The case-sensitivity, locale and namespace of the source table are copied only where
            ' they differ from its data set. Otherwise this table keeps inheriting them from
            ' whichever data set it joins. The source table must belong to a DataSet, because
            ' table.DataSet is read without a null check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied. No columns or rows are copied here.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' During deserialization the base constructor restores the columns from the stream.
            ' Only the fields are rebound here, because InitClass would try to add the same
            ' columns a second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class

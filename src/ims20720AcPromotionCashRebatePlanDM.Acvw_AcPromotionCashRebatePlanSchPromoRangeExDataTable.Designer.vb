Option Strict Off
Option Explicit On

Partial Public Class ims20720AcPromotionCashRebatePlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionCashRebatePlanSchPromoRangeExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoCashRebateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoCashRebateType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDiscountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDiscountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPaymentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPaymentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoDiscountValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoDiscountValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoIsAllDayEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoIsAllDayEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsConfirmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchEditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchEditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionCashRebatePlanSchPromoRangeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionCashRebatePlanSchPromoRangeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillAmountEffectiveFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAmountEffectiveFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillAmountInvalidWhenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAmountInvalidWhen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RangeCreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RangeCreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RangeEditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RangeEditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RangeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Default Property Item(ByVal index As Integer) As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow
            Get
                Return CType(Me.Rows(index),Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowChanging As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowChanged As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowDeleting As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowDeleted As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_AcPromotionCashRebatePlanSchPromoRangeExRow(ByVal row As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcPromotionCashRebatePlanSchPromoRangeExRow( _
                    ByVal AcPromotionCashRebatePlanID As String,  _
                    ByVal AcPromotionCashRebatePlanRefNo As String,  _
                    ByVal AcPromotionCashRebatePlanDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal PlanStartDate As Date,  _
                    ByVal PlanEndDate As Date,  _
                    ByVal CreateDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcPromotionCashRebatePlanSchPromoMDesc As String,  _
                    ByVal AcPromotionCashRebatePlanSchPromoMID As String,  _
                    ByVal SchPromoStartDate As Date,  _
                    ByVal SchPromoEndDate As Date,  _
                    ByVal SchPromoCashRebateType As String,  _
                    ByVal SchPromoDiscountType As String,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal AcPaymentCode As String,  _
                    ByVal SchPromoDiscountValue As Decimal,  _
                    ByVal SchPromoIsAllDayEvent As String,  _
                    ByVal SchIsConfirmed As String,  _
                    ByVal SchConfirmBy As String,  _
                    ByVal SchConfirmDate As Date,  _
                    ByVal SchIsCanceled As String,  _
                    ByVal SchCancelBy As String,  _
                    ByVal SchCancelDate As Date,  _
                    ByVal SchCreateBy As String,  _
                    ByVal SchCreateDate As Date,  _
                    ByVal SchEditBy As String,  _
                    ByVal SchEditDate As Date,  _
                    ByVal SchStamp As Integer,  _
                    ByVal AcPromotionCashRebatePlanSchPromoRangeID As String,  _
                    ByVal BillAmountEffectiveFrom As Decimal,  _
                    ByVal BillAmountInvalidWhen As Decimal,  _
                    ByVal DiscountType As String,  _
                    ByVal DiscountValue As Decimal,  _
                    ByVal RangeCreateBy As String,  _
                    ByVal RangeCreateDate As Date,  _
                    ByVal RangeEditBy As String,  _
                    ByVal RangeEditDate As Date,  _
                    ByVal RangeStamp As Integer) As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow
            Dim rowAcvw_AcPromotionCashRebatePlanSchPromoRangeExRow As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow = CType(Me.NewRow,Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionCashRebatePlanID, AcPromotionCashRebatePlanRefNo, AcPromotionCashRebatePlanDesc, AcCompanyID, PlanStartDate, PlanEndDate, CreateDate, CreateBy, EditDate, EditBy, Stamp, AcPromotionCashRebatePlanSchPromoMDesc, AcPromotionCashRebatePlanSchPromoMID, SchPromoStartDate, SchPromoEndDate, SchPromoCashRebateType, SchPromoDiscountType, AcDiscountCode, AcPaymentCode, SchPromoDiscountValue, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate, SchCreateBy, SchCreateDate, SchEditBy, SchEditDate, SchStamp, AcPromotionCashRebatePlanSchPromoRangeID, BillAmountEffectiveFrom, BillAmountInvalidWhen, DiscountType, DiscountValue, RangeCreateBy, RangeCreateDate, RangeEditBy, RangeEditDate, RangeStamp}
            rowAcvw_AcPromotionCashRebatePlanSchPromoRangeExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcPromotionCashRebatePlanSchPromoRangeExRow)
            Return rowAcvw_AcPromotionCashRebatePlanSchPromoRangeExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionCashRebatePlanID(ByVal AcPromotionCashRebatePlanID As String) As Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionCashRebatePlanID}),Acvw_AcPromotionCashRebatePlanSchPromoRangeExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcPromotionCashRebatePlanSchPromoRangeExDataTable = CType(MyBase.Clone,Acvw_AcPromotionCashRebatePlanSchPromoRangeExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcPromotionCashRebatePlanSchPromoRangeExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionCashRebatePlanID = MyBase.Columns("AcPromotionCashRebatePlanID")
            Me.columnAcPromotionCashRebatePlanRefNo = MyBase.Columns("AcPromotionCashRebatePlanRefNo")
            Me.columnAcPromotionCashRebatePlanDesc = MyBase.Columns("AcPromotionCashRebatePlanDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnPlanStartDate = MyBase.Columns("PlanStartDate")
            Me.columnPlanEndDate = MyBase.Columns("PlanEndDate")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcPromotionCashRebatePlanSchPromoMDesc = MyBase.Columns("AcPromotionCashRebatePlanSchPromoMDesc")
            Me.columnAcPromotionCashRebatePlanSchPromoMID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoMID")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoCashRebateType = MyBase.Columns("SchPromoCashRebateType")
            Me.columnSchPromoDiscountType = MyBase.Columns("SchPromoDiscountType")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnAcPaymentCode = MyBase.Columns("AcPaymentCode")
            Me.columnSchPromoDiscountValue = MyBase.Columns("SchPromoDiscountValue")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnSchIsConfirmed = MyBase.Columns("SchIsConfirmed")
            Me.columnSchConfirmBy = MyBase.Columns("SchConfirmBy")
            Me.columnSchConfirmDate = MyBase.Columns("SchConfirmDate")
            Me.columnSchIsCanceled = MyBase.Columns("SchIsCanceled")
            Me.columnSchCancelBy = MyBase.Columns("SchCancelBy")
            Me.columnSchCancelDate = MyBase.Columns("SchCancelDate")
            Me.columnSchCreateBy = MyBase.Columns("SchCreateBy")
            Me.columnSchCreateDate = MyBase.Columns("SchCreateDate")
            Me.columnSchEditBy = MyBase.Columns("SchEditBy")
            Me.columnSchEditDate = MyBase.Columns("SchEditDate")
            Me.columnSchStamp = MyBase.Columns("SchStamp")
            Me.columnAcPromotionCashRebatePlanSchPromoRangeID = MyBase.Columns("AcPromotionCashRebatePlanSchPromoRangeID")
            Me.columnBillAmountEffectiveFrom = MyBase.Columns("BillAmountEffectiveFrom")
            Me.columnBillAmountInvalidWhen = MyBase.Columns("BillAmountInvalidWhen")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnDiscountValue = MyBase.Columns("DiscountValue")
            Me.columnRangeCreateBy = MyBase.Columns("RangeCreateBy")
            Me.columnRangeCreateDate = MyBase.Columns("RangeCreateDate")
            Me.columnRangeEditBy = MyBase.Columns("RangeEditBy")
            Me.columnRangeEditDate = MyBase.Columns("RangeEditDate")
            Me.columnRangeStamp = MyBase.Columns("RangeStamp")
        End Sub
        
    End Class
    
End Class

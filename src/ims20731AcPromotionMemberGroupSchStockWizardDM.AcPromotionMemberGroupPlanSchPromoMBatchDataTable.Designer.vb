Option Strict Off
Option Explicit On

Partial Public Class ims20731AcPromotionMemberGroupSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMemberGroupPlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanSchPromoMBatchRow)
        
        Private columnAcPromotionMemberGroupPlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanSchPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanSchPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnIsApplyToAllMemberGroup As Global.System.Data.DataColumn
        
        Private columnIsApplyToAllItem As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountType As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel1 As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel2 As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel3 As Global.System.Data.DataColumn
        
        Private columnMemberGroupDiscountValueLevel4 As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnBatchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnBatchConfirmDate As Global.System.Data.DataColumn
        
        Private columnBatchConfirmBy As Global.System.Data.DataColumn
        
        Private columnBatchIsCanceled As Global.System.Data.DataColumn
        
        Private columnBatchCancelDate As Global.System.Data.DataColumn
        
        Private columnBatchCancelBy As Global.System.Data.DataColumn
        
        Private columnMemberGroupLimitedQtyByLocation As Global.System.Data.DataColumn
        
        Private columnMemberGroupStockPromoType As Global.System.Data.DataColumn
        
        Private columnMemberGroupLimitedQtyByMember As Global.System.Data.DataColumn
        
        Private columnMemberGroupResetQtyByLocation As Global.System.Data.DataColumn
        
        Private columnMemberGroupResetQtyByMember As Global.System.Data.DataColumn
        
        Private columnMemberGroupIsEnableLimitedQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupResetQtyByLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupResetQtyByLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupResetQtyByMemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupResetQtyByMember
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupIsEnableLimitedQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupIsEnableLimitedQty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionMemberGroupPlanSchPromoMBatchRow
            Get
                Return CType(Me.Rows(index),AcPromotionMemberGroupPlanSchPromoMBatchRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoMBatchRowChanging As AcPromotionMemberGroupPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoMBatchRowChanged As AcPromotionMemberGroupPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoMBatchRowDeleting As AcPromotionMemberGroupPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoMBatchRowDeleted As AcPromotionMemberGroupPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionMemberGroupPlanSchPromoMBatchRow(ByVal row As AcPromotionMemberGroupPlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionMemberGroupPlanSchPromoMBatchRow(ByVal AcPromotionMemberGroupPlanSchPromoMBatchID As String, ByVal AcPromotionMemberGroupPlanSchPromoMBatchRefNo As String, ByVal AcPromotionMemberGroupPlanSchPromoMBatchDesc As String, ByVal AcPromotionMemberGroupPlanID As String, ByVal AcPromotionMemberGroupPlanSchPromoMID As String, ByVal IsApplyToAllMemberGroup As String, ByVal IsApplyToAllItem As String, ByVal MemberGroupDiscountType As String, ByVal MemberGroupDiscountValueLevel1 As Decimal, ByVal MemberGroupDiscountValueLevel2 As Decimal, ByVal MemberGroupDiscountValueLevel3 As Decimal, ByVal MemberGroupDiscountValueLevel4 As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal BatchIsConfirmed As String, ByVal BatchConfirmDate As Date, ByVal BatchConfirmBy As String, ByVal BatchIsCanceled As String, ByVal BatchCancelDate As Date, ByVal BatchCancelBy As String, ByVal MemberGroupLimitedQtyByLocation As Integer, ByVal MemberGroupStockPromoType As String, ByVal MemberGroupLimitedQtyByMember As Integer, ByVal MemberGroupResetQtyByLocation As String, ByVal MemberGroupResetQtyByMember As String, ByVal MemberGroupIsEnableLimitedQty As String) As AcPromotionMemberGroupPlanSchPromoMBatchRow
            Dim rowAcPromotionMemberGroupPlanSchPromoMBatchRow As AcPromotionMemberGroupPlanSchPromoMBatchRow = CType(Me.NewRow,AcPromotionMemberGroupPlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMemberGroupPlanSchPromoMBatchID, AcPromotionMemberGroupPlanSchPromoMBatchRefNo, AcPromotionMemberGroupPlanSchPromoMBatchDesc, AcPromotionMemberGroupPlanID, AcPromotionMemberGroupPlanSchPromoMID, IsApplyToAllMemberGroup, IsApplyToAllItem, MemberGroupDiscountType, MemberGroupDiscountValueLevel1, MemberGroupDiscountValueLevel2, MemberGroupDiscountValueLevel3, MemberGroupDiscountValueLevel4, CreateBy, CreateDate, EditBy, EditDate, Stamp, BatchIsConfirmed, BatchConfirmDate, BatchConfirmBy, BatchIsCanceled, BatchCancelDate, BatchCancelBy, MemberGroupLimitedQtyByLocation, MemberGroupStockPromoType, MemberGroupLimitedQtyByMember, MemberGroupResetQtyByLocation, MemberGroupResetQtyByMember, MemberGroupIsEnableLimitedQty}
            rowAcPromotionMemberGroupPlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionMemberGroupPlanSchPromoMBatchRow)
            Return rowAcPromotionMemberGroupPlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMemberGroupPlanSchPromoMBatchID(ByVal AcPromotionMemberGroupPlanSchPromoMBatchID As String) As AcPromotionMemberGroupPlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMemberGroupPlanSchPromoMBatchID}),AcPromotionMemberGroupPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionMemberGroupPlanSchPromoMBatchDataTable = CType(MyBase.Clone,AcPromotionMemberGroupPlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionMemberGroupPlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMemberGroupPlanSchPromoMBatchID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMBatchID")
            Me.columnAcPromotionMemberGroupPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionMemberGroupPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMBatchDesc")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnAcPromotionMemberGroupPlanSchPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMID")
            Me.columnIsApplyToAllMemberGroup = MyBase.Columns("IsApplyToAllMemberGroup")
            Me.columnIsApplyToAllItem = MyBase.Columns("IsApplyToAllItem")
            Me.columnMemberGroupDiscountType = MyBase.Columns("MemberGroupDiscountType")
            Me.columnMemberGroupDiscountValueLevel1 = MyBase.Columns("MemberGroupDiscountValueLevel1")
            Me.columnMemberGroupDiscountValueLevel2 = MyBase.Columns("MemberGroupDiscountValueLevel2")
            Me.columnMemberGroupDiscountValueLevel3 = MyBase.Columns("MemberGroupDiscountValueLevel3")
            Me.columnMemberGroupDiscountValueLevel4 = MyBase.Columns("MemberGroupDiscountValueLevel4")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnBatchIsConfirmed = MyBase.Columns("BatchIsConfirmed")
            Me.columnBatchConfirmDate = MyBase.Columns("BatchConfirmDate")
            Me.columnBatchConfirmBy = MyBase.Columns("BatchConfirmBy")
            Me.columnBatchIsCanceled = MyBase.Columns("BatchIsCanceled")
            Me.columnBatchCancelDate = MyBase.Columns("BatchCancelDate")
            Me.columnBatchCancelBy = MyBase.Columns("BatchCancelBy")
            Me.columnMemberGroupLimitedQtyByLocation = MyBase.Columns("MemberGroupLimitedQtyByLocation")
            Me.columnMemberGroupStockPromoType = MyBase.Columns("MemberGroupStockPromoType")
            Me.columnMemberGroupLimitedQtyByMember = MyBase.Columns("MemberGroupLimitedQtyByMember")
            Me.columnMemberGroupResetQtyByLocation = MyBase.Columns("MemberGroupResetQtyByLocation")
            Me.columnMemberGroupResetQtyByMember = MyBase.Columns("MemberGroupResetQtyByMember")
            Me.columnMemberGroupIsEnableLimitedQty = MyBase.Columns("MemberGroupIsEnableLimitedQty")
        End Sub
        
    End Class
    
End Class

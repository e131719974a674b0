Partial Public Class ims20732AcPromotionMemberGroupAdhStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMemberGroupPlanAdhPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanAdhPromoMBatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupStockPromoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupStockPromoType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupLimitedQtyByLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupLimitedQtyByLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupLimitedQtyByMemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupLimitedQtyByMember
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionMemberGroupPlanAdhPromoMBatchRow
            Get
                Return CType(Me.Rows(index),AcPromotionMemberGroupPlanAdhPromoMBatchRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionMemberGroupPlanAdhPromoMBatchRow(ByVal row As AcPromotionMemberGroupPlanAdhPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionMemberGroupPlanAdhPromoMBatchRow( _
                    ByVal AcPromotionMemberGroupPlanAdhPromoMBatchID As String,  _
                    ByVal AcPromotionMemberGroupPlanAdhPromoMBatchRefNo As String,  _
                    ByVal AcPromotionMemberGroupPlanAdhPromoMBatchDesc As String,  _
                    ByVal AcPromotionMemberGroupPlanID As String,  _
                    ByVal AcPromotionMemberGroupPlanAdhPromoMID As String,  _
                    ByVal IsApplyToAllMemberGroup As String,  _
                    ByVal IsApplyToAllItem As String,  _
                    ByVal MemberGroupDiscountType As String,  _
                    ByVal MemberGroupDiscountValueLevel1 As Decimal,  _
                    ByVal MemberGroupDiscountValueLevel2 As Decimal,  _
                    ByVal MemberGroupDiscountValueLevel3 As Decimal,  _
                    ByVal MemberGroupDiscountValueLevel4 As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal BatchIsConfirmed As String,  _
                    ByVal BatchConfirmDate As Date,  _
                    ByVal BatchConfirmBy As String,  _
                    ByVal BatchIsCanceled As String,  _
                    ByVal BatchCancelDate As Date,  _
                    ByVal BatchCancelBy As String,  _
                    ByVal MemberGroupStockPromoType As String,  _
                    ByVal MemberGroupLimitedQtyByLocation As Integer,  _
                    ByVal MemberGroupLimitedQtyByMember As Integer,  _
                    ByVal MemberGroupResetQtyByLocation As String,  _
                    ByVal MemberGroupResetQtyByMember As String,  _
                    ByVal MemberGroupIsEnableLimitedQty As String) As AcPromotionMemberGroupPlanAdhPromoMBatchRow
            Dim rowAcPromotionMemberGroupPlanAdhPromoMBatchRow As AcPromotionMemberGroupPlanAdhPromoMBatchRow = CType(Me.NewRow,AcPromotionMemberGroupPlanAdhPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMemberGroupPlanAdhPromoMBatchID, AcPromotionMemberGroupPlanAdhPromoMBatchRefNo, AcPromotionMemberGroupPlanAdhPromoMBatchDesc, AcPromotionMemberGroupPlanID, AcPromotionMemberGroupPlanAdhPromoMID, IsApplyToAllMemberGroup, IsApplyToAllItem, MemberGroupDiscountType, MemberGroupDiscountValueLevel1, MemberGroupDiscountValueLevel2, MemberGroupDiscountValueLevel3, MemberGroupDiscountValueLevel4, CreateBy, CreateDate, EditBy, EditDate, Stamp, BatchIsConfirmed, BatchConfirmDate, BatchConfirmBy, BatchIsCanceled, BatchCancelDate, BatchCancelBy, MemberGroupStockPromoType, MemberGroupLimitedQtyByLocation, MemberGroupLimitedQtyByMember, MemberGroupResetQtyByLocation, MemberGroupResetQtyByMember, MemberGroupIsEnableLimitedQty}
            rowAcPromotionMemberGroupPlanAdhPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionMemberGroupPlanAdhPromoMBatchRow)
            Return rowAcPromotionMemberGroupPlanAdhPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMemberGroupPlanAdhPromoMBatchID(ByVal AcPromotionMemberGroupPlanAdhPromoMBatchID As String) As AcPromotionMemberGroupPlanAdhPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMemberGroupPlanAdhPromoMBatchID}),AcPromotionMemberGroupPlanAdhPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionMemberGroupPlanAdhPromoMBatchDataTable = CType(MyBase.Clone,AcPromotionMemberGroupPlanAdhPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionMemberGroupPlanAdhPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMBatchID")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchRefNo = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMBatchRefNo")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchDesc = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMBatchDesc")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnAcPromotionMemberGroupPlanAdhPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanAdhPromoMID")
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
            Me.columnMemberGroupStockPromoType = MyBase.Columns("MemberGroupStockPromoType")
            Me.columnMemberGroupLimitedQtyByLocation = MyBase.Columns("MemberGroupLimitedQtyByLocation")
            Me.columnMemberGroupLimitedQtyByMember = MyBase.Columns("MemberGroupLimitedQtyByMember")
            Me.columnMemberGroupResetQtyByLocation = MyBase.Columns("MemberGroupResetQtyByLocation")
            Me.columnMemberGroupResetQtyByMember = MyBase.Columns("MemberGroupResetQtyByMember")
            Me.columnMemberGroupIsEnableLimitedQty = MyBase.Columns("MemberGroupIsEnableLimitedQty")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20711AcPromotionMixMatchSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMixMatchPlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMixMatchPlanSchPromoMBatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionMixMatchPlanSchPromoMBatchRow(ByVal row As AcPromotionMixMatchPlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionMixMatchPlanSchPromoMBatchRow( _
                    ByVal AcPromotionMixMatchPlanSchPromoMBatchID As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMBatchDesc As String,  _
                    ByVal AcPromotionMixMatchPlanID As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMID As String,  _
                    ByVal MixMatchQty As Integer,  _
                    ByVal MixMatchDiscountType As String,  _
                    ByVal MixMatchDiscountValue As Decimal,  _
                    ByVal MixMatchDiscountMethod As String,  _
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
                    ByVal IsApplyToAllMemberGroup As String,  _
                    ByVal MixMatchIsEnableLimitedQty As String,  _
                    ByVal MixMatchLimitedQtyForMemberOnly As String,  _
                    ByVal MixMatchLimitedQtyForPromotionPeriodOnly As String,  _
                    ByVal MixMatchLimitedQty As Integer,  _
                    ByVal MixMatchDiscountOptionForFixedAmountMethod As String) As AcPromotionMixMatchPlanSchPromoMBatchRow
            Dim rowAcPromotionMixMatchPlanSchPromoMBatchRow As AcPromotionMixMatchPlanSchPromoMBatchRow = CType(Me.NewRow,AcPromotionMixMatchPlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMixMatchPlanSchPromoMBatchID, AcPromotionMixMatchPlanSchPromoMBatchRefNo, AcPromotionMixMatchPlanSchPromoMBatchDesc, AcPromotionMixMatchPlanID, AcPromotionMixMatchPlanSchPromoMID, MixMatchQty, MixMatchDiscountType, MixMatchDiscountValue, MixMatchDiscountMethod, CreateBy, CreateDate, EditBy, EditDate, Stamp, BatchIsConfirmed, BatchConfirmDate, BatchConfirmBy, BatchIsCanceled, BatchCancelDate, BatchCancelBy, IsApplyToAllMemberGroup, MixMatchIsEnableLimitedQty, MixMatchLimitedQtyForMemberOnly, MixMatchLimitedQtyForPromotionPeriodOnly, MixMatchLimitedQty, MixMatchDiscountOptionForFixedAmountMethod}
            rowAcPromotionMixMatchPlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionMixMatchPlanSchPromoMBatchRow)
            Return rowAcPromotionMixMatchPlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMixMatchPlanSchPromoMBatchID(ByVal AcPromotionMixMatchPlanSchPromoMBatchID As String) As AcPromotionMixMatchPlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMixMatchPlanSchPromoMBatchID}),AcPromotionMixMatchPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionMixMatchPlanSchPromoMBatchDataTable = CType(MyBase.Clone,AcPromotionMixMatchPlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionMixMatchPlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchID = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMBatchID")
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMBatchDesc")
            Me.columnAcPromotionMixMatchPlanID = MyBase.Columns("AcPromotionMixMatchPlanID")
            Me.columnAcPromotionMixMatchPlanSchPromoMID = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMID")
            Me.columnMixMatchQty = MyBase.Columns("MixMatchQty")
            Me.columnMixMatchDiscountType = MyBase.Columns("MixMatchDiscountType")
            Me.columnMixMatchDiscountValue = MyBase.Columns("MixMatchDiscountValue")
            Me.columnMixMatchDiscountMethod = MyBase.Columns("MixMatchDiscountMethod")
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
            Me.columnIsApplyToAllMemberGroup = MyBase.Columns("IsApplyToAllMemberGroup")
            Me.columnMixMatchIsEnableLimitedQty = MyBase.Columns("MixMatchIsEnableLimitedQty")
            Me.columnMixMatchLimitedQtyForMemberOnly = MyBase.Columns("MixMatchLimitedQtyForMemberOnly")
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly = MyBase.Columns("MixMatchLimitedQtyForPromotionPeriodOnly")
            Me.columnMixMatchLimitedQty = MyBase.Columns("MixMatchLimitedQty")
            Me.columnMixMatchDiscountOptionForFixedAmountMethod = MyBase.Columns("MixMatchDiscountOptionForFixedAmountMethod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanSchPromoMBatchID)
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanSchPromoMBatchRefNo)
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanSchPromoMBatchDesc)
            Me.columnAcPromotionMixMatchPlanID = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanID)
            Me.columnAcPromotionMixMatchPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanSchPromoMID)
            Me.columnMixMatchQty = New Global.System.Data.DataColumn("MixMatchQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchQty)
            Me.columnMixMatchDiscountType = New Global.System.Data.DataColumn("MixMatchDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchDiscountType)
            Me.columnMixMatchDiscountValue = New Global.System.Data.DataColumn("MixMatchDiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchDiscountValue)
            Me.columnMixMatchDiscountMethod = New Global.System.Data.DataColumn("MixMatchDiscountMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchDiscountMethod)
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
            Me.columnBatchIsConfirmed = New Global.System.Data.DataColumn("BatchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsConfirmed)
            Me.columnBatchConfirmDate = New Global.System.Data.DataColumn("BatchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmDate)
            Me.columnBatchConfirmBy = New Global.System.Data.DataColumn("BatchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmBy)
            Me.columnBatchIsCanceled = New Global.System.Data.DataColumn("BatchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsCanceled)
            Me.columnBatchCancelDate = New Global.System.Data.DataColumn("BatchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelDate)
            Me.columnBatchCancelBy = New Global.System.Data.DataColumn("BatchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelBy)
            Me.columnIsApplyToAllMemberGroup = New Global.System.Data.DataColumn("IsApplyToAllMemberGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsApplyToAllMemberGroup)
            Me.columnMixMatchIsEnableLimitedQty = New Global.System.Data.DataColumn("MixMatchIsEnableLimitedQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchIsEnableLimitedQty)
            Me.columnMixMatchLimitedQtyForMemberOnly = New Global.System.Data.DataColumn("MixMatchLimitedQtyForMemberOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchLimitedQtyForMemberOnly)
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly = New Global.System.Data.DataColumn("MixMatchLimitedQtyForPromotionPeriodOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchLimitedQtyForPromotionPeriodOnly)
            Me.columnMixMatchLimitedQty = New Global.System.Data.DataColumn("MixMatchLimitedQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchLimitedQty)
            Me.columnMixMatchDiscountOptionForFixedAmountMethod = New Global.System.Data.DataColumn("MixMatchDiscountOptionForFixedAmountMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixMatchDiscountOptionForFixedAmountMethod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionMixMatchPlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionMixMatchPlanSchPromoMBatchID}, true))
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionMixMatchPlanID.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanID.MaxLength = 40
            Me.columnAcPromotionMixMatchPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanSchPromoMID.MaxLength = 40
            Me.columnMixMatchQty.AllowDBNull = false
            Me.columnMixMatchDiscountType.AllowDBNull = false
            Me.columnMixMatchDiscountType.MaxLength = 1
            Me.columnMixMatchDiscountValue.AllowDBNull = false
            Me.columnMixMatchDiscountMethod.AllowDBNull = false
            Me.columnMixMatchDiscountMethod.MaxLength = 10
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnBatchIsConfirmed.AllowDBNull = false
            Me.columnBatchIsConfirmed.MaxLength = 1
            Me.columnBatchConfirmBy.MaxLength = 20
            Me.columnBatchIsCanceled.AllowDBNull = false
            Me.columnBatchIsCanceled.MaxLength = 1
            Me.columnBatchCancelBy.MaxLength = 20
            Me.columnIsApplyToAllMemberGroup.AllowDBNull = false
            Me.columnIsApplyToAllMemberGroup.MaxLength = 1
            Me.columnMixMatchIsEnableLimitedQty.AllowDBNull = false
            Me.columnMixMatchIsEnableLimitedQty.Caption = "Enable Limited Qty"
            Me.columnMixMatchIsEnableLimitedQty.DefaultValue = CType("N",String)
            Me.columnMixMatchIsEnableLimitedQty.MaxLength = 1
            Me.columnMixMatchLimitedQtyForMemberOnly.AllowDBNull = false
            Me.columnMixMatchLimitedQtyForMemberOnly.Caption = "Limited Qty For Member Only"
            Me.columnMixMatchLimitedQtyForMemberOnly.DefaultValue = CType("N",String)
            Me.columnMixMatchLimitedQtyForMemberOnly.MaxLength = 1
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly.AllowDBNull = false
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly.Caption = "Limited Qty For Promotion Period Only"
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly.DefaultValue = CType("N",String)
            Me.columnMixMatchLimitedQtyForPromotionPeriodOnly.MaxLength = 1
            Me.columnMixMatchLimitedQty.AllowDBNull = false
            Me.columnMixMatchLimitedQty.Caption = "Limited Qty"
            Me.columnMixMatchLimitedQty.DefaultValue = CType(9999,Integer)
            Me.columnMixMatchDiscountOptionForFixedAmountMethod.AllowDBNull = false
            Me.columnMixMatchDiscountOptionForFixedAmountMethod.Caption = "Fixed Amount Discount Option"
            Me.columnMixMatchDiscountOptionForFixedAmountMethod.DefaultValue = CType("PROPORTION",String)
            Me.columnMixMatchDiscountOptionForFixedAmountMethod.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionMixMatchPlanSchPromoMBatchRow() As AcPromotionMixMatchPlanSchPromoMBatchRow
            Return CType(Me.NewRow,AcPromotionMixMatchPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionMixMatchPlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionMixMatchPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionMixMatchPlanSchPromoMBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanSchPromoMBatchRowChanged(Me, New AcPromotionMixMatchPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

Partial Public Class ims20741AcPromotionRangeDiscSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionRangeDiscPlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionRangeDiscPlanSchPromoMBatchRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoMBatchRowChanged As AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoMBatchRowDeleting As AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionRangeDiscPlanSchPromoMBatchRowDeleted As AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionRangeDiscPlanSchPromoMBatchRow(ByVal row As AcPromotionRangeDiscPlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionRangeDiscPlanSchPromoMBatchRow( _
                    ByVal AcPromotionRangeDiscPlanSchPromoMBatchID As String,  _
                    ByVal AcPromotionRangeDiscPlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionRangeDiscPlanSchPromoMBatchDesc As String,  _
                    ByVal AcPromotionRangeDiscPlanID As String,  _
                    ByVal AcPromotionRangeDiscPlanSchPromoMID As String,  _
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
                    ByVal IsEnableLimitedQty As String,  _
                    ByVal LimitedQtyForMemberOnly As String,  _
                    ByVal LimitedQtyForPromotionPeriodOnly As String,  _
                    ByVal LimitedQty As Integer) As AcPromotionRangeDiscPlanSchPromoMBatchRow
            Dim rowAcPromotionRangeDiscPlanSchPromoMBatchRow As AcPromotionRangeDiscPlanSchPromoMBatchRow = CType(Me.NewRow,AcPromotionRangeDiscPlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionRangeDiscPlanSchPromoMBatchID, AcPromotionRangeDiscPlanSchPromoMBatchRefNo, AcPromotionRangeDiscPlanSchPromoMBatchDesc, AcPromotionRangeDiscPlanID, AcPromotionRangeDiscPlanSchPromoMID, CreateBy, CreateDate, EditBy, EditDate, Stamp, BatchIsConfirmed, BatchConfirmDate, BatchConfirmBy, BatchIsCanceled, BatchCancelDate, BatchCancelBy, IsApplyToAllMemberGroup, IsEnableLimitedQty, LimitedQtyForMemberOnly, LimitedQtyForPromotionPeriodOnly, LimitedQty}
            rowAcPromotionRangeDiscPlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionRangeDiscPlanSchPromoMBatchRow)
            Return rowAcPromotionRangeDiscPlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionRangeDiscPlanSchPromoMBatchID(ByVal AcPromotionRangeDiscPlanSchPromoMBatchID As String) As AcPromotionRangeDiscPlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionRangeDiscPlanSchPromoMBatchID}),AcPromotionRangeDiscPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionRangeDiscPlanSchPromoMBatchDataTable = CType(MyBase.Clone,AcPromotionRangeDiscPlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionRangeDiscPlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID = MyBase.Columns("AcPromotionRangeDiscPlanSchPromoMBatchID")
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionRangeDiscPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionRangeDiscPlanSchPromoMBatchDesc")
            Me.columnAcPromotionRangeDiscPlanID = MyBase.Columns("AcPromotionRangeDiscPlanID")
            Me.columnAcPromotionRangeDiscPlanSchPromoMID = MyBase.Columns("AcPromotionRangeDiscPlanSchPromoMID")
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
            Me.columnIsEnableLimitedQty = MyBase.Columns("IsEnableLimitedQty")
            Me.columnLimitedQtyForMemberOnly = MyBase.Columns("LimitedQtyForMemberOnly")
            Me.columnLimitedQtyForPromotionPeriodOnly = MyBase.Columns("LimitedQtyForPromotionPeriodOnly")
            Me.columnLimitedQty = MyBase.Columns("LimitedQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID)
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanSchPromoMBatchRefNo)
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanSchPromoMBatchDesc)
            Me.columnAcPromotionRangeDiscPlanID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanID)
            Me.columnAcPromotionRangeDiscPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanSchPromoMID)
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
            Me.columnIsEnableLimitedQty = New Global.System.Data.DataColumn("IsEnableLimitedQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableLimitedQty)
            Me.columnLimitedQtyForMemberOnly = New Global.System.Data.DataColumn("LimitedQtyForMemberOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQtyForMemberOnly)
            Me.columnLimitedQtyForPromotionPeriodOnly = New Global.System.Data.DataColumn("LimitedQtyForPromotionPeriodOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQtyForPromotionPeriodOnly)
            Me.columnLimitedQty = New Global.System.Data.DataColumn("LimitedQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionRangeDiscPlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID}, true))
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionRangeDiscPlanID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanID.MaxLength = 40
            Me.columnAcPromotionRangeDiscPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanSchPromoMID.MaxLength = 40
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
            Me.columnIsEnableLimitedQty.Caption = "Is Enable Limited Qty"
            Me.columnIsEnableLimitedQty.MaxLength = 1
            Me.columnLimitedQtyForMemberOnly.Caption = "Limited Qty For Member Only"
            Me.columnLimitedQtyForMemberOnly.MaxLength = 1
            Me.columnLimitedQtyForPromotionPeriodOnly.Caption = "Limited Qty For Promotion Period Only"
            Me.columnLimitedQtyForPromotionPeriodOnly.MaxLength = 1
            Me.columnLimitedQty.Caption = "Limited Qty"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionRangeDiscPlanSchPromoMBatchRow() As AcPromotionRangeDiscPlanSchPromoMBatchRow
            Return CType(Me.NewRow,AcPromotionRangeDiscPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionRangeDiscPlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionRangeDiscPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcPromotionRangeDiscPlanSchPromoMBatchRowChanged(Me, New AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcPromotionRangeDiscPlanSchPromoMBatchRowChanging(Me, New AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcPromotionRangeDiscPlanSchPromoMBatchRowDeleted(Me, New AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcPromotionRangeDiscPlanSchPromoMBatchRowDeleting(Me, New AcPromotionRangeDiscPlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionRangeDiscPlanSchPromoMBatchRow(ByVal row As AcPromotionRangeDiscPlanSchPromoMBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

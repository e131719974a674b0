Partial Public Class ims20751AcPromotionBuyAndFreeSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionBuyAndFreePlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionBuyAndFreePlanSchPromoMBatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionBuyAndFreePlanSchPromoMBatchRow(ByVal row As AcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionBuyAndFreePlanSchPromoMBatchRow( _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchDesc As String,  _
                    ByVal AcPromotionBuyAndFreePlanID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMID As String,  _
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
                    ByVal BuyAndFreeType As String,  _
                    ByVal QuantityBuy As Integer,  _
                    ByVal QuantityFree As Integer) As AcPromotionBuyAndFreePlanSchPromoMBatchRow
            Dim rowAcPromotionBuyAndFreePlanSchPromoMBatchRow As AcPromotionBuyAndFreePlanSchPromoMBatchRow = CType(Me.NewRow,AcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionBuyAndFreePlanSchPromoMBatchID, AcPromotionBuyAndFreePlanSchPromoMBatchRefNo, AcPromotionBuyAndFreePlanSchPromoMBatchDesc, AcPromotionBuyAndFreePlanID, AcPromotionBuyAndFreePlanSchPromoMID, CreateBy, CreateDate, EditBy, EditDate, Stamp, BatchIsConfirmed, BatchConfirmDate, BatchConfirmBy, BatchIsCanceled, BatchCancelDate, BatchCancelBy, IsApplyToAllMemberGroup, BuyAndFreeType, QuantityBuy, QuantityFree}
            rowAcPromotionBuyAndFreePlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Return rowAcPromotionBuyAndFreePlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionBuyAndFreePlanSchPromoMBatchID(ByVal AcPromotionBuyAndFreePlanSchPromoMBatchID As String) As AcPromotionBuyAndFreePlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionBuyAndFreePlanSchPromoMBatchID}),AcPromotionBuyAndFreePlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionBuyAndFreePlanSchPromoMBatchDataTable = CType(MyBase.Clone,AcPromotionBuyAndFreePlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionBuyAndFreePlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchRefNo")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchDesc")
            Me.columnAcPromotionBuyAndFreePlanID = MyBase.Columns("AcPromotionBuyAndFreePlanID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMID")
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
            Me.columnBuyAndFreeType = MyBase.Columns("BuyAndFreeType")
            Me.columnQuantityBuy = MyBase.Columns("QuantityBuy")
            Me.columnQuantityFree = MyBase.Columns("QuantityFree")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc)
            Me.columnAcPromotionBuyAndFreePlanID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanID)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMID)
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
            Me.columnBuyAndFreeType = New Global.System.Data.DataColumn("BuyAndFreeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyAndFreeType)
            Me.columnQuantityBuy = New Global.System.Data.DataColumn("QuantityBuy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityBuy)
            Me.columnQuantityFree = New Global.System.Data.DataColumn("QuantityFree", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityFree)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionBuyAndFreePlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID}, true))
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionBuyAndFreePlanID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanID.MaxLength = 40
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.MaxLength = 40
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
            Me.columnBuyAndFreeType.Caption = "Buy and Free Type"
            Me.columnBuyAndFreeType.MaxLength = 30
            Me.columnQuantityBuy.Caption = "Quantity Buy"
            Me.columnQuantityFree.Caption = "Quantity Free"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionBuyAndFreePlanSchPromoMBatchRow() As AcPromotionBuyAndFreePlanSchPromoMBatchRow
            Return CType(Me.NewRow,AcPromotionBuyAndFreePlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionBuyAndFreePlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionBuyAndFreePlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcPromotionBuyAndFreePlanSchPromoMBatchRowChanged(Me, New AcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcPromotionBuyAndFreePlanSchPromoMBatchRowChanging(Me, New AcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcPromotionBuyAndFreePlanSchPromoMBatchRowDeleted(Me, New AcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcPromotionBuyAndFreePlanSchPromoMBatchRowDeleting(Me, New AcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionBuyAndFreePlanSchPromoMBatchRow(ByVal row As AcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

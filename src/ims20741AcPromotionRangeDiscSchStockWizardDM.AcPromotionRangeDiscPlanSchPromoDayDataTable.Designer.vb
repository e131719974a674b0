Partial Public Class ims20741AcPromotionRangeDiscSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionRangeDiscPlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionRangeDiscPlanSchPromoDayRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoDayCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoDayCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionRangeDiscPlanSchPromoDayRow
            Get
                Return CType(Me.Rows(index),AcPromotionRangeDiscPlanSchPromoDayRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionRangeDiscPlanSchPromoDayRow(ByVal row As AcPromotionRangeDiscPlanSchPromoDayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionRangeDiscPlanSchPromoDayRow(ByVal AcPromotionRangeDiscPlanSchPromoDayID As String, ByVal AcPromotionRangeDiscPlanID As String, ByVal AcPromotionRangeDiscPlanSchPromoMID As String, ByVal IsPromoDay As String, ByVal PromoDayCode As String, ByVal PromoStartTime As Date, ByVal PromoEndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcPromotionRangeDiscPlanSchPromoDayRow
            Dim rowAcPromotionRangeDiscPlanSchPromoDayRow As AcPromotionRangeDiscPlanSchPromoDayRow = CType(Me.NewRow,AcPromotionRangeDiscPlanSchPromoDayRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionRangeDiscPlanSchPromoDayID, AcPromotionRangeDiscPlanID, AcPromotionRangeDiscPlanSchPromoMID, IsPromoDay, PromoDayCode, PromoStartTime, PromoEndTime, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcPromotionRangeDiscPlanSchPromoDayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionRangeDiscPlanSchPromoDayRow)
            Return rowAcPromotionRangeDiscPlanSchPromoDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionRangeDiscPlanSchPromoDayID(ByVal AcPromotionRangeDiscPlanSchPromoDayID As String) As AcPromotionRangeDiscPlanSchPromoDayRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionRangeDiscPlanSchPromoDayID}),AcPromotionRangeDiscPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionRangeDiscPlanSchPromoDayDataTable = CType(MyBase.Clone,AcPromotionRangeDiscPlanSchPromoDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionRangeDiscPlanSchPromoDayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionRangeDiscPlanSchPromoDayID = MyBase.Columns("AcPromotionRangeDiscPlanSchPromoDayID")
            Me.columnAcPromotionRangeDiscPlanID = MyBase.Columns("AcPromotionRangeDiscPlanID")
            Me.columnAcPromotionRangeDiscPlanSchPromoMID = MyBase.Columns("AcPromotionRangeDiscPlanSchPromoMID")
            Me.columnIsPromoDay = MyBase.Columns("IsPromoDay")
            Me.columnPromoDayCode = MyBase.Columns("PromoDayCode")
            Me.columnPromoStartTime = MyBase.Columns("PromoStartTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionRangeDiscPlanSchPromoDayID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanSchPromoDayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanSchPromoDayID)
            Me.columnAcPromotionRangeDiscPlanID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanID)
            Me.columnAcPromotionRangeDiscPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionRangeDiscPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionRangeDiscPlanSchPromoMID)
            Me.columnIsPromoDay = New Global.System.Data.DataColumn("IsPromoDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPromoDay)
            Me.columnPromoDayCode = New Global.System.Data.DataColumn("PromoDayCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoDayCode)
            Me.columnPromoStartTime = New Global.System.Data.DataColumn("PromoStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoStartTime)
            Me.columnPromoEndTime = New Global.System.Data.DataColumn("PromoEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoEndTime)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionRangeDiscPlanSchPromoDay", New Global.System.Data.DataColumn() {Me.columnAcPromotionRangeDiscPlanSchPromoDayID}, true))
            Me.columnAcPromotionRangeDiscPlanSchPromoDayID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanSchPromoDayID.Unique = true
            Me.columnAcPromotionRangeDiscPlanSchPromoDayID.MaxLength = 40
            Me.columnAcPromotionRangeDiscPlanID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanID.MaxLength = 40
            Me.columnAcPromotionRangeDiscPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionRangeDiscPlanSchPromoMID.MaxLength = 40
            Me.columnIsPromoDay.AllowDBNull = false
            Me.columnIsPromoDay.MaxLength = 1
            Me.columnPromoDayCode.AllowDBNull = false
            Me.columnPromoDayCode.MaxLength = 10
            Me.columnPromoStartTime.AllowDBNull = false
            Me.columnPromoEndTime.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionRangeDiscPlanSchPromoDayRow() As AcPromotionRangeDiscPlanSchPromoDayRow
            Return CType(Me.NewRow,AcPromotionRangeDiscPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionRangeDiscPlanSchPromoDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionRangeDiscPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionRangeDiscPlanSchPromoDayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanSchPromoDayRowChanged(Me, New AcPromotionRangeDiscPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionRangeDiscPlanSchPromoDayRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanSchPromoDayRowChanging(Me, New AcPromotionRangeDiscPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionRangeDiscPlanSchPromoDayRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanSchPromoDayRowDeleted(Me, New AcPromotionRangeDiscPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPromotionRangeDiscPlanSchPromoDayRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPromotionRangeDiscPlanSchPromoDayRowDeleting(Me, New AcPromotionRangeDiscPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionRangeDiscPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionRangeDiscPlanSchPromoDayRow(ByVal row As AcPromotionRangeDiscPlanSchPromoDayRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

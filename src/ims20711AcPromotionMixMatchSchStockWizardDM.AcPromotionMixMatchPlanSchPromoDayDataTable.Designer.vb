Option Strict Off
Option Explicit On

Partial Public Class ims20711AcPromotionMixMatchSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMixMatchPlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMixMatchPlanSchPromoDayRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionMixMatchPlanSchPromoDayRow
            Get
                Return CType(Me.Rows(index),AcPromotionMixMatchPlanSchPromoDayRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionMixMatchPlanSchPromoDayRow(ByVal row As AcPromotionMixMatchPlanSchPromoDayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionMixMatchPlanSchPromoDayRow( _
                    ByVal AcPromotionMixMatchPlanSchPromoDayID As String,  _
                    ByVal AcPromotionMixMatchPlanID As String,  _
                    ByVal AcPromotionMixMatchPlanSchPromoMID As String,  _
                    ByVal IsPromoDay As String,  _
                    ByVal PromoDayCode As String,  _
                    ByVal PromoStartTime As Date,  _
                    ByVal PromoEndTime As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcPromotionMixMatchPlanSchPromoDayRow
            Dim rowAcPromotionMixMatchPlanSchPromoDayRow As AcPromotionMixMatchPlanSchPromoDayRow = CType(Me.NewRow,AcPromotionMixMatchPlanSchPromoDayRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMixMatchPlanSchPromoDayID, AcPromotionMixMatchPlanID, AcPromotionMixMatchPlanSchPromoMID, IsPromoDay, PromoDayCode, PromoStartTime, PromoEndTime, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcPromotionMixMatchPlanSchPromoDayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionMixMatchPlanSchPromoDayRow)
            Return rowAcPromotionMixMatchPlanSchPromoDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMixMatchPlanSchPromoDayID(ByVal AcPromotionMixMatchPlanSchPromoDayID As String) As AcPromotionMixMatchPlanSchPromoDayRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMixMatchPlanSchPromoDayID}),AcPromotionMixMatchPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionMixMatchPlanSchPromoDayDataTable = CType(MyBase.Clone,AcPromotionMixMatchPlanSchPromoDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionMixMatchPlanSchPromoDayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMixMatchPlanSchPromoDayID = MyBase.Columns("AcPromotionMixMatchPlanSchPromoDayID")
            Me.columnAcPromotionMixMatchPlanID = MyBase.Columns("AcPromotionMixMatchPlanID")
            Me.columnAcPromotionMixMatchPlanSchPromoMID = MyBase.Columns("AcPromotionMixMatchPlanSchPromoMID")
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
            Me.columnAcPromotionMixMatchPlanSchPromoDayID = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanSchPromoDayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanSchPromoDayID)
            Me.columnAcPromotionMixMatchPlanID = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanID)
            Me.columnAcPromotionMixMatchPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionMixMatchPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMixMatchPlanSchPromoMID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionMixMatchPlanSchPromoDay", New Global.System.Data.DataColumn() {Me.columnAcPromotionMixMatchPlanSchPromoDayID}, true))
            Me.columnAcPromotionMixMatchPlanSchPromoDayID.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanSchPromoDayID.Unique = true
            Me.columnAcPromotionMixMatchPlanSchPromoDayID.MaxLength = 40
            Me.columnAcPromotionMixMatchPlanID.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanID.MaxLength = 40
            Me.columnAcPromotionMixMatchPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionMixMatchPlanSchPromoMID.MaxLength = 40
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
        Public Function NewAcPromotionMixMatchPlanSchPromoDayRow() As AcPromotionMixMatchPlanSchPromoDayRow
            Return CType(Me.NewRow,AcPromotionMixMatchPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionMixMatchPlanSchPromoDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionMixMatchPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionMixMatchPlanSchPromoDayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanSchPromoDayRowChanged(Me, New AcPromotionMixMatchPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionMixMatchPlanSchPromoDayRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanSchPromoDayRowChanging(Me, New AcPromotionMixMatchPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionMixMatchPlanSchPromoDayRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanSchPromoDayRowDeleted(Me, New AcPromotionMixMatchPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPromotionMixMatchPlanSchPromoDayRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanSchPromoDayRowDeleting(Me, New AcPromotionMixMatchPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionMixMatchPlanSchPromoDayRow(ByVal row As AcPromotionMixMatchPlanSchPromoDayRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

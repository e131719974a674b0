Option Strict Off
Option Explicit On

Partial Public Class ims20761AcPromotionAddOnSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionAddOnPlanSchPromoMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionAddOnPlanSchPromoMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionAddOnPlanSchPromoMRowChanging As AcPromotionAddOnPlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionAddOnPlanSchPromoMRowChanged As AcPromotionAddOnPlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionAddOnPlanSchPromoMRowDeleting As AcPromotionAddOnPlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionAddOnPlanSchPromoMRowDeleted As AcPromotionAddOnPlanSchPromoMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEndDate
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
        Public ReadOnly Property SchPromoDiscountRoundingMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoDiscountRoundingMethod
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsConfirmed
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
        Public ReadOnly Property SchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmBy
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
        Public ReadOnly Property SchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionAddOnPlanSchPromoMRow
            Get
                Return CType(Me.Rows(index),AcPromotionAddOnPlanSchPromoMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionAddOnPlanSchPromoMRow(ByVal row As AcPromotionAddOnPlanSchPromoMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionAddOnPlanSchPromoMRow(ByVal AcPromotionAddOnPlanSchPromoMID As String, ByVal AcPromotionAddOnPlanSchPromoMDesc As String, ByVal AcPromotionAddOnPlanID As String, ByVal SchPromoStartDate As Date, ByVal SchPromoEndDate As Date, ByVal SchPromoDiscountType As String, ByVal SchPromoDiscountValue As Decimal, ByVal SchPromoIsAllDayEvent As String, ByVal SchPromoDiscountRoundingMethod As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal SchIsConfirmed As String, ByVal SchConfirmDate As Date, ByVal SchConfirmBy As String, ByVal SchIsCanceled As String, ByVal SchCancelDate As Date, ByVal SchCancelBy As String) As AcPromotionAddOnPlanSchPromoMRow
            Dim rowAcPromotionAddOnPlanSchPromoMRow As AcPromotionAddOnPlanSchPromoMRow = CType(Me.NewRow,AcPromotionAddOnPlanSchPromoMRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionAddOnPlanSchPromoMID, AcPromotionAddOnPlanSchPromoMDesc, AcPromotionAddOnPlanID, SchPromoStartDate, SchPromoEndDate, SchPromoDiscountType, SchPromoDiscountValue, SchPromoIsAllDayEvent, SchPromoDiscountRoundingMethod, CreateBy, CreateDate, EditBy, EditDate, Stamp, SchIsConfirmed, SchConfirmDate, SchConfirmBy, SchIsCanceled, SchCancelDate, SchCancelBy}
            rowAcPromotionAddOnPlanSchPromoMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionAddOnPlanSchPromoMRow)
            Return rowAcPromotionAddOnPlanSchPromoMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function [FindByAcPromotionAddOnPlanSchPromoMID](ByVal AcPromotionAddOnPlanSchPromoMID As String) As AcPromotionAddOnPlanSchPromoMRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionAddOnPlanSchPromoMID}),AcPromotionAddOnPlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionAddOnPlanSchPromoMDataTable = CType(MyBase.Clone,AcPromotionAddOnPlanSchPromoMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionAddOnPlanSchPromoMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionAddOnPlanSchPromoMID = MyBase.Columns("AcPromotionAddOnPlanSchPromoMID")
            Me.columnAcPromotionAddOnPlanSchPromoMDesc = MyBase.Columns("AcPromotionAddOnPlanSchPromoMDesc")
            Me.columnAcPromotionAddOnPlanID = MyBase.Columns("AcPromotionAddOnPlanID")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoDiscountType = MyBase.Columns("SchPromoDiscountType")
            Me.columnSchPromoDiscountValue = MyBase.Columns("SchPromoDiscountValue")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnSchPromoDiscountRoundingMethod = MyBase.Columns("SchPromoDiscountRoundingMethod")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnSchIsConfirmed = MyBase.Columns("SchIsConfirmed")
            Me.columnSchConfirmDate = MyBase.Columns("SchConfirmDate")
            Me.columnSchConfirmBy = MyBase.Columns("SchConfirmBy")
            Me.columnSchIsCanceled = MyBase.Columns("SchIsCanceled")
            Me.columnSchCancelDate = MyBase.Columns("SchCancelDate")
            Me.columnSchCancelBy = MyBase.Columns("SchCancelBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionAddOnPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionAddOnPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionAddOnPlanSchPromoMID)
            Me.columnAcPromotionAddOnPlanSchPromoMDesc = New Global.System.Data.DataColumn("AcPromotionAddOnPlanSchPromoMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionAddOnPlanSchPromoMDesc)
            Me.columnAcPromotionAddOnPlanID = New Global.System.Data.DataColumn("AcPromotionAddOnPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionAddOnPlanID)
            Me.columnSchPromoStartDate = New Global.System.Data.DataColumn("SchPromoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoStartDate)
            Me.columnSchPromoEndDate = New Global.System.Data.DataColumn("SchPromoEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEndDate)
            Me.columnSchPromoDiscountType = New Global.System.Data.DataColumn("SchPromoDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountType)
            Me.columnSchPromoDiscountValue = New Global.System.Data.DataColumn("SchPromoDiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountValue)
            Me.columnSchPromoIsAllDayEvent = New Global.System.Data.DataColumn("SchPromoIsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoIsAllDayEvent)
            Me.columnSchPromoDiscountRoundingMethod = New Global.System.Data.DataColumn("SchPromoDiscountRoundingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoDiscountRoundingMethod)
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
            Me.columnSchIsConfirmed = New Global.System.Data.DataColumn("SchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsConfirmed)
            Me.columnSchConfirmDate = New Global.System.Data.DataColumn("SchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmDate)
            Me.columnSchConfirmBy = New Global.System.Data.DataColumn("SchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmBy)
            Me.columnSchIsCanceled = New Global.System.Data.DataColumn("SchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsCanceled)
            Me.columnSchCancelDate = New Global.System.Data.DataColumn("SchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelDate)
            Me.columnSchCancelBy = New Global.System.Data.DataColumn("SchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionAddOnPlanSchPromoM", New Global.System.Data.DataColumn() {Me.columnAcPromotionAddOnPlanSchPromoMID}, true))
            Me.columnAcPromotionAddOnPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionAddOnPlanSchPromoMID.Unique = true
            Me.columnAcPromotionAddOnPlanSchPromoMID.MaxLength = 40
            Me.columnAcPromotionAddOnPlanSchPromoMDesc.AllowDBNull = false
            Me.columnAcPromotionAddOnPlanSchPromoMDesc.MaxLength = 100
            Me.columnAcPromotionAddOnPlanID.AllowDBNull = false
            Me.columnAcPromotionAddOnPlanID.MaxLength = 40
            Me.columnSchPromoStartDate.AllowDBNull = false
            Me.columnSchPromoEndDate.AllowDBNull = false
            Me.columnSchPromoDiscountType.AllowDBNull = false
            Me.columnSchPromoDiscountType.MaxLength = 1
            Me.columnSchPromoDiscountValue.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.MaxLength = 1
            Me.columnSchPromoDiscountRoundingMethod.AllowDBNull = false
            Me.columnSchPromoDiscountRoundingMethod.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnSchIsConfirmed.AllowDBNull = false
            Me.columnSchIsConfirmed.MaxLength = 1
            Me.columnSchConfirmBy.MaxLength = 20
            Me.columnSchIsCanceled.AllowDBNull = false
            Me.columnSchIsCanceled.MaxLength = 1
            Me.columnSchCancelBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionAddOnPlanSchPromoMRow() As AcPromotionAddOnPlanSchPromoMRow
            Return CType(Me.NewRow,AcPromotionAddOnPlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionAddOnPlanSchPromoMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionAddOnPlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionAddOnPlanSchPromoMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionAddOnPlanSchPromoMRowChanged(Me, New AcPromotionAddOnPlanSchPromoMRowChangeEvent(CType(e.Row,AcPromotionAddOnPlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionAddOnPlanSchPromoMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionAddOnPlanSchPromoMRowChanging(Me, New AcPromotionAddOnPlanSchPromoMRowChangeEvent(CType(e.Row,AcPromotionAddOnPlanSchPromoMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20731AcPromotionMemberGroupSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPromotionMemberGroupPlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMemberGroupPlanSchPromoDayRow)
        
        Private columnAcPromotionMemberGroupPlanSchPromoDayID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnIsPromoDay As Global.System.Data.DataColumn
        
        Private columnPromoDayCode As Global.System.Data.DataColumn
        
        Private columnPromoStartTime As Global.System.Data.DataColumn
        
        Private columnPromoEndTime As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPromotionMemberGroupPlanSchPromoDay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoDayIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanSchPromoDayID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPromoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPromoDay
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionMemberGroupPlanSchPromoDayRow
            Get
                Return CType(Me.Rows(index),AcPromotionMemberGroupPlanSchPromoDayRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoDayRowChanging As AcPromotionMemberGroupPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoDayRowChanged As AcPromotionMemberGroupPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoDayRowDeleting As AcPromotionMemberGroupPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionMemberGroupPlanSchPromoDayRowDeleted As AcPromotionMemberGroupPlanSchPromoDayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionMemberGroupPlanSchPromoDayRow(ByVal row As AcPromotionMemberGroupPlanSchPromoDayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionMemberGroupPlanSchPromoDayRow(ByVal AcPromotionMemberGroupPlanSchPromoDayID As String, ByVal AcPromotionMemberGroupPlanID As String, ByVal AcPromotionMemberGroupPlanSchPromoMID As String, ByVal IsPromoDay As String, ByVal PromoDayCode As String, ByVal PromoStartTime As Date, ByVal PromoEndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcPromotionMemberGroupPlanSchPromoDayRow
            Dim rowAcPromotionMemberGroupPlanSchPromoDayRow As AcPromotionMemberGroupPlanSchPromoDayRow = CType(Me.NewRow,AcPromotionMemberGroupPlanSchPromoDayRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMemberGroupPlanSchPromoDayID, AcPromotionMemberGroupPlanID, AcPromotionMemberGroupPlanSchPromoMID, IsPromoDay, PromoDayCode, PromoStartTime, PromoEndTime, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcPromotionMemberGroupPlanSchPromoDayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionMemberGroupPlanSchPromoDayRow)
            Return rowAcPromotionMemberGroupPlanSchPromoDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMemberGroupPlanSchPromoDayID(ByVal AcPromotionMemberGroupPlanSchPromoDayID As String) As AcPromotionMemberGroupPlanSchPromoDayRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMemberGroupPlanSchPromoDayID}),AcPromotionMemberGroupPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPromotionMemberGroupPlanSchPromoDayDataTable = CType(MyBase.Clone,AcPromotionMemberGroupPlanSchPromoDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPromotionMemberGroupPlanSchPromoDayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMemberGroupPlanSchPromoDayID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoDayID")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnAcPromotionMemberGroupPlanSchPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMID")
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
            Me.columnAcPromotionMemberGroupPlanSchPromoDayID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanSchPromoDayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanSchPromoDayID)
            Me.columnAcPromotionMemberGroupPlanID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanID)
            Me.columnAcPromotionMemberGroupPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanSchPromoMID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionMemberGroupPlanSchPromoDay", New Global.System.Data.DataColumn() {Me.columnAcPromotionMemberGroupPlanSchPromoDayID}, true))
            Me.columnAcPromotionMemberGroupPlanSchPromoDayID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanSchPromoDayID.Unique = true
            Me.columnAcPromotionMemberGroupPlanSchPromoDayID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanSchPromoMID.MaxLength = 40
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
        Public Function NewAcPromotionMemberGroupPlanSchPromoDayRow() As AcPromotionMemberGroupPlanSchPromoDayRow
            Return CType(Me.NewRow,AcPromotionMemberGroupPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionMemberGroupPlanSchPromoDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionMemberGroupPlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPromotionMemberGroupPlanSchPromoDayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMemberGroupPlanSchPromoDayRowChanged(Me, New AcPromotionMemberGroupPlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionMemberGroupPlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

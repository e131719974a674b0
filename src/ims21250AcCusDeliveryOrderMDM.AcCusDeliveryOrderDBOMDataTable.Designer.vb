Option Strict Off
Option Explicit On

Partial Public Class ims21250AcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDeliveryOrderDBOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusDeliveryOrderDBOMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusDeliveryOrderDBOMRow
            Get
                Return CType(Me.Rows(index),AcCusDeliveryOrderDBOMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusDeliveryOrderDBOMRow(ByVal row As AcCusDeliveryOrderDBOMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusDeliveryOrderDBOMRow(ByVal AcCusDeliveryOrderDBOMID As String, ByVal AcCusDeliveryOrderMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal ParentAcStockID As String, ByVal ParentAcStockUOMID As String, ByVal RawMaterialAcStockID As String, ByVal RawMaterialAcStockUOMID As String, ByVal RawMaterialQuantity As Decimal, ByVal StockSerialNumber As String, ByVal AlternativeAcStockID As String, ByVal AlternativeAcStockUOMID As String, ByVal AlternativeQuantity As Decimal, ByVal AlternativeStockSerialNumber As String, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal MatchIsActive As String, ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchItemNo As Integer) As AcCusDeliveryOrderDBOMRow
            Dim rowAcCusDeliveryOrderDBOMRow As AcCusDeliveryOrderDBOMRow = CType(Me.NewRow,AcCusDeliveryOrderDBOMRow)
            Dim columnValuesArray() As Object = New Object() {AcCusDeliveryOrderDBOMID, AcCusDeliveryOrderMID, ItemNo, ItemDisplaySeq, AcCompanyID, ParentAcStockID, ParentAcStockUOMID, RawMaterialAcStockID, RawMaterialAcStockUOMID, RawMaterialQuantity, StockSerialNumber, AlternativeAcStockID, AlternativeAcStockUOMID, AlternativeQuantity, AlternativeStockSerialNumber, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo}
            rowAcCusDeliveryOrderDBOMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusDeliveryOrderDBOMRow)
            Return rowAcCusDeliveryOrderDBOMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusDeliveryOrderDBOMID(ByVal AcCusDeliveryOrderDBOMID As String) As AcCusDeliveryOrderDBOMRow
            Return CType(Me.Rows.Find(New Object() {AcCusDeliveryOrderDBOMID}),AcCusDeliveryOrderDBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusDeliveryOrderDBOMDataTable = CType(MyBase.Clone,AcCusDeliveryOrderDBOMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusDeliveryOrderDBOMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusDeliveryOrderDBOMID = MyBase.Columns("AcCusDeliveryOrderDBOMID")
            Me.columnAcCusDeliveryOrderMID = MyBase.Columns("AcCusDeliveryOrderMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnParentAcStockID = MyBase.Columns("ParentAcStockID")
            Me.columnParentAcStockUOMID = MyBase.Columns("ParentAcStockUOMID")
            Me.columnRawMaterialAcStockID = MyBase.Columns("RawMaterialAcStockID")
            Me.columnRawMaterialAcStockUOMID = MyBase.Columns("RawMaterialAcStockUOMID")
            Me.columnRawMaterialQuantity = MyBase.Columns("RawMaterialQuantity")
            Me.columnStockSerialNumber = MyBase.Columns("StockSerialNumber")
            Me.columnAlternativeAcStockID = MyBase.Columns("AlternativeAcStockID")
            Me.columnAlternativeAcStockUOMID = MyBase.Columns("AlternativeAcStockUOMID")
            Me.columnAlternativeQuantity = MyBase.Columns("AlternativeQuantity")
            Me.columnAlternativeStockSerialNumber = MyBase.Columns("AlternativeStockSerialNumber")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusDeliveryOrderDBOMID = New Global.System.Data.DataColumn("AcCusDeliveryOrderDBOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusDeliveryOrderDBOMID)
            Me.columnAcCusDeliveryOrderMID = New Global.System.Data.DataColumn("AcCusDeliveryOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusDeliveryOrderMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnParentAcStockID = New Global.System.Data.DataColumn("ParentAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentAcStockID)
            Me.columnParentAcStockUOMID = New Global.System.Data.DataColumn("ParentAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentAcStockUOMID)
            Me.columnRawMaterialAcStockID = New Global.System.Data.DataColumn("RawMaterialAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawMaterialAcStockID)
            Me.columnRawMaterialAcStockUOMID = New Global.System.Data.DataColumn("RawMaterialAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawMaterialAcStockUOMID)
            Me.columnRawMaterialQuantity = New Global.System.Data.DataColumn("RawMaterialQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawMaterialQuantity)
            Me.columnStockSerialNumber = New Global.System.Data.DataColumn("StockSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockSerialNumber)
            Me.columnAlternativeAcStockID = New Global.System.Data.DataColumn("AlternativeAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeAcStockID)
            Me.columnAlternativeAcStockUOMID = New Global.System.Data.DataColumn("AlternativeAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeAcStockUOMID)
            Me.columnAlternativeQuantity = New Global.System.Data.DataColumn("AlternativeQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeQuantity)
            Me.columnAlternativeStockSerialNumber = New Global.System.Data.DataColumn("AlternativeStockSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeStockSerialNumber)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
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
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusDeliveryOrderDBOM", New Global.System.Data.DataColumn() {Me.columnAcCusDeliveryOrderDBOMID}, true))
            Me.columnAcCusDeliveryOrderDBOMID.AllowDBNull = false
            Me.columnAcCusDeliveryOrderDBOMID.Unique = true
            Me.columnAcCusDeliveryOrderDBOMID.MaxLength = 40
            Me.columnAcCusDeliveryOrderMID.AllowDBNull = false
            Me.columnAcCusDeliveryOrderMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnParentAcStockID.AllowDBNull = false
            Me.columnParentAcStockID.MaxLength = 40
            Me.columnParentAcStockUOMID.AllowDBNull = false
            Me.columnParentAcStockUOMID.MaxLength = 20
            Me.columnRawMaterialAcStockID.AllowDBNull = false
            Me.columnRawMaterialAcStockID.MaxLength = 40
            Me.columnRawMaterialAcStockUOMID.AllowDBNull = false
            Me.columnRawMaterialAcStockUOMID.MaxLength = 20
            Me.columnRawMaterialQuantity.AllowDBNull = false
            Me.columnStockSerialNumber.MaxLength = 40
            Me.columnAlternativeAcStockID.MaxLength = 40
            Me.columnAlternativeAcStockUOMID.MaxLength = 20
            Me.columnAlternativeStockSerialNumber.MaxLength = 40
            Me.columnCreateBy.MaxLength = 40
            Me.columnEditBy.MaxLength = 40
            Me.columnStamp.AllowDBNull = false
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchItemNo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusDeliveryOrderDBOMRow() As AcCusDeliveryOrderDBOMRow
            Return CType(Me.NewRow,AcCusDeliveryOrderDBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusDeliveryOrderDBOMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusDeliveryOrderDBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusDeliveryOrderDBOMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusDeliveryOrderDBOMRowChanged(Me, New AcCusDeliveryOrderDBOMRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusDeliveryOrderDBOMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusDeliveryOrderDBOMRowChanging(Me, New AcCusDeliveryOrderDBOMRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusDeliveryOrderDBOMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusDeliveryOrderDBOMRowDeleted(Me, New AcCusDeliveryOrderDBOMRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusDeliveryOrderDBOMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusDeliveryOrderDBOMRowDeleting(Me, New AcCusDeliveryOrderDBOMRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusDeliveryOrderDBOMRow(ByVal row As AcCusDeliveryOrderDBOMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

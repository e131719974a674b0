Option Strict Off
Option Explicit On

Partial Public Class ims21290AcCusPackingListMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusPackingListDOpticalContactLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusPackingListDOpticalContactLensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusPackingListDOpticalContactLensDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusPackingListDOpticalContactLensID = MyBase.Columns("AcCusPackingListDOpticalContactLensID")
            Me.columnAcCusPackingListMID = MyBase.Columns("AcCusPackingListMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnRightSPHCL = MyBase.Columns("RightSPHCL")
            Me.columnRightCYLCL = MyBase.Columns("RightCYLCL")
            Me.columnRightAXISCL = MyBase.Columns("RightAXISCL")
            Me.columnRightCOLCL = MyBase.Columns("RightCOLCL")
            Me.columnRightBCCL = MyBase.Columns("RightBCCL")
            Me.columnRightDIACL = MyBase.Columns("RightDIACL")
            Me.columnRightNearAddCL = MyBase.Columns("RightNearAddCL")
            Me.columnLeftSPHCL = MyBase.Columns("LeftSPHCL")
            Me.columnLeftCYLCL = MyBase.Columns("LeftCYLCL")
            Me.columnLeftAXISCL = MyBase.Columns("LeftAXISCL")
            Me.columnLeftCOLCL = MyBase.Columns("LeftCOLCL")
            Me.columnLeftBCCL = MyBase.Columns("LeftBCCL")
            Me.columnLeftDIACL = MyBase.Columns("LeftDIACL")
            Me.columnLeftNearAddCL = MyBase.Columns("LeftNearAddCL")
            Me.columnRightSPHReadCL = MyBase.Columns("RightSPHReadCL")
            Me.columnRightCYLReadCL = MyBase.Columns("RightCYLReadCL")
            Me.columnRightAXISReadCL = MyBase.Columns("RightAXISReadCL")
            Me.columnRightCOLReadCL = MyBase.Columns("RightCOLReadCL")
            Me.columnRightBCReadCL = MyBase.Columns("RightBCReadCL")
            Me.columnRightDIAReadCL = MyBase.Columns("RightDIAReadCL")
            Me.columnLeftSPHReadCL = MyBase.Columns("LeftSPHReadCL")
            Me.columnLeftCYLReadCL = MyBase.Columns("LeftCYLReadCL")
            Me.columnLeftAXISReadCL = MyBase.Columns("LeftAXISReadCL")
            Me.columnLeftCOLReadCL = MyBase.Columns("LeftCOLReadCL")
            Me.columnLeftBCReadCL = MyBase.Columns("LeftBCReadCL")
            Me.columnLeftDIAReadCL = MyBase.Columns("LeftDIAReadCL")
            Me.columnFinalRightSPHCL = MyBase.Columns("FinalRightSPHCL")
            Me.columnFinalRightCYLCL = MyBase.Columns("FinalRightCYLCL")
            Me.columnFinalRightAXISCL = MyBase.Columns("FinalRightAXISCL")
            Me.columnFinalRightCOLCL = MyBase.Columns("FinalRightCOLCL")
            Me.columnFinalRightBCCL = MyBase.Columns("FinalRightBCCL")
            Me.columnFinalRightDIACL = MyBase.Columns("FinalRightDIACL")
            Me.columnFinalRightNearAddCL = MyBase.Columns("FinalRightNearAddCL")
            Me.columnFinalLeftSPHCL = MyBase.Columns("FinalLeftSPHCL")
            Me.columnFinalLeftCYLCL = MyBase.Columns("FinalLeftCYLCL")
            Me.columnFinalLeftAXISCL = MyBase.Columns("FinalLeftAXISCL")
            Me.columnFinalLeftCOLCL = MyBase.Columns("FinalLeftCOLCL")
            Me.columnFinalLeftBCCL = MyBase.Columns("FinalLeftBCCL")
            Me.columnFinalLeftDIACL = MyBase.Columns("FinalLeftDIACL")
            Me.columnFinalLeftNearAddCL = MyBase.Columns("FinalLeftNearAddCL")
            Me.columnCL_Type = MyBase.Columns("CL_Type")
            Me.columnKReadingRight = MyBase.Columns("KReadingRight")
            Me.columnKReadingLeft = MyBase.Columns("KReadingLeft")
            Me.columnCorneaDIA = MyBase.Columns("CorneaDIA")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnLensSide = MyBase.Columns("LensSide")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusPackingListDOpticalContactLensID = New Global.System.Data.DataColumn("AcCusPackingListDOpticalContactLensID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusPackingListDOpticalContactLensID)
            Me.columnAcCusPackingListMID = New Global.System.Data.DataColumn("AcCusPackingListMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusPackingListMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnRightSPHCL = New Global.System.Data.DataColumn("RightSPHCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightSPHCL)
            Me.columnRightCYLCL = New Global.System.Data.DataColumn("RightCYLCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightCYLCL)
            Me.columnRightAXISCL = New Global.System.Data.DataColumn("RightAXISCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightAXISCL)
            Me.columnRightCOLCL = New Global.System.Data.DataColumn("RightCOLCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightCOLCL)
            Me.columnRightBCCL = New Global.System.Data.DataColumn("RightBCCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightBCCL)
            Me.columnRightDIACL = New Global.System.Data.DataColumn("RightDIACL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightDIACL)
            Me.columnRightNearAddCL = New Global.System.Data.DataColumn("RightNearAddCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightNearAddCL)
            Me.columnLeftSPHCL = New Global.System.Data.DataColumn("LeftSPHCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftSPHCL)
            Me.columnLeftCYLCL = New Global.System.Data.DataColumn("LeftCYLCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftCYLCL)
            Me.columnLeftAXISCL = New Global.System.Data.DataColumn("LeftAXISCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftAXISCL)
            Me.columnLeftCOLCL = New Global.System.Data.DataColumn("LeftCOLCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftCOLCL)
            Me.columnLeftBCCL = New Global.System.Data.DataColumn("LeftBCCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftBCCL)
            Me.columnLeftDIACL = New Global.System.Data.DataColumn("LeftDIACL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftDIACL)
            Me.columnLeftNearAddCL = New Global.System.Data.DataColumn("LeftNearAddCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftNearAddCL)
            Me.columnRightSPHReadCL = New Global.System.Data.DataColumn("RightSPHReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightSPHReadCL)
            Me.columnRightCYLReadCL = New Global.System.Data.DataColumn("RightCYLReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightCYLReadCL)
            Me.columnRightAXISReadCL = New Global.System.Data.DataColumn("RightAXISReadCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightAXISReadCL)
            Me.columnRightCOLReadCL = New Global.System.Data.DataColumn("RightCOLReadCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightCOLReadCL)
            Me.columnRightBCReadCL = New Global.System.Data.DataColumn("RightBCReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightBCReadCL)
            Me.columnRightDIAReadCL = New Global.System.Data.DataColumn("RightDIAReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightDIAReadCL)
            Me.columnLeftSPHReadCL = New Global.System.Data.DataColumn("LeftSPHReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftSPHReadCL)
            Me.columnLeftCYLReadCL = New Global.System.Data.DataColumn("LeftCYLReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftCYLReadCL)
            Me.columnLeftAXISReadCL = New Global.System.Data.DataColumn("LeftAXISReadCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftAXISReadCL)
            Me.columnLeftCOLReadCL = New Global.System.Data.DataColumn("LeftCOLReadCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftCOLReadCL)
            Me.columnLeftBCReadCL = New Global.System.Data.DataColumn("LeftBCReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftBCReadCL)
            Me.columnLeftDIAReadCL = New Global.System.Data.DataColumn("LeftDIAReadCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftDIAReadCL)
            Me.columnFinalRightSPHCL = New Global.System.Data.DataColumn("FinalRightSPHCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightSPHCL)
            Me.columnFinalRightCYLCL = New Global.System.Data.DataColumn("FinalRightCYLCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightCYLCL)
            Me.columnFinalRightAXISCL = New Global.System.Data.DataColumn("FinalRightAXISCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightAXISCL)
            Me.columnFinalRightCOLCL = New Global.System.Data.DataColumn("FinalRightCOLCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightCOLCL)
            Me.columnFinalRightBCCL = New Global.System.Data.DataColumn("FinalRightBCCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightBCCL)
            Me.columnFinalRightDIACL = New Global.System.Data.DataColumn("FinalRightDIACL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightDIACL)
            Me.columnFinalRightNearAddCL = New Global.System.Data.DataColumn("FinalRightNearAddCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalRightNearAddCL)
            Me.columnFinalLeftSPHCL = New Global.System.Data.DataColumn("FinalLeftSPHCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftSPHCL)
            Me.columnFinalLeftCYLCL = New Global.System.Data.DataColumn("FinalLeftCYLCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftCYLCL)
            Me.columnFinalLeftAXISCL = New Global.System.Data.DataColumn("FinalLeftAXISCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftAXISCL)
            Me.columnFinalLeftCOLCL = New Global.System.Data.DataColumn("FinalLeftCOLCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftCOLCL)
            Me.columnFinalLeftBCCL = New Global.System.Data.DataColumn("FinalLeftBCCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftBCCL)
            Me.columnFinalLeftDIACL = New Global.System.Data.DataColumn("FinalLeftDIACL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftDIACL)
            Me.columnFinalLeftNearAddCL = New Global.System.Data.DataColumn("FinalLeftNearAddCL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalLeftNearAddCL)
            Me.columnCL_Type = New Global.System.Data.DataColumn("CL_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCL_Type)
            Me.columnKReadingRight = New Global.System.Data.DataColumn("KReadingRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKReadingRight)
            Me.columnKReadingLeft = New Global.System.Data.DataColumn("KReadingLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKReadingLeft)
            Me.columnCorneaDIA = New Global.System.Data.DataColumn("CorneaDIA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorneaDIA)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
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
            Me.columnLensSide = New Global.System.Data.DataColumn("LensSide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensSide)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcCusPackingListDOpticalContactLensID}, true))
            Me.columnAcCusPackingListDOpticalContactLensID.AllowDBNull = false
            Me.columnAcCusPackingListDOpticalContactLensID.Unique = true
            Me.columnAcCusPackingListDOpticalContactLensID.Caption = "Record ID"
            Me.columnAcCusPackingListDOpticalContactLensID.MaxLength = 40
            Me.columnAcCusPackingListMID.AllowDBNull = false
            Me.columnAcCusPackingListMID.Caption = "Document Number"
            Me.columnAcCusPackingListMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnRightSPHCL.Caption = "SPHERE"
            Me.columnRightCYLCL.Caption = "CYL"
            Me.columnRightAXISCL.Caption = "AXIS"
            Me.columnRightCOLCL.Caption = "COL"
            Me.columnRightCOLCL.MaxLength = 20
            Me.columnRightBCCL.Caption = "BC"
            Me.columnRightDIACL.Caption = "DIA"
            Me.columnRightNearAddCL.Caption = "NEAR ADD"
            Me.columnLeftSPHCL.Caption = "SPHERE"
            Me.columnLeftCYLCL.Caption = "CYL"
            Me.columnLeftAXISCL.Caption = "AXIS"
            Me.columnLeftCOLCL.Caption = "COL"
            Me.columnLeftCOLCL.MaxLength = 20
            Me.columnLeftBCCL.Caption = "BC"
            Me.columnLeftDIACL.Caption = "DIA"
            Me.columnLeftNearAddCL.Caption = "NEAR ADD"
            Me.columnRightSPHReadCL.Caption = "SPHERE"
            Me.columnRightCYLReadCL.Caption = "CYL"
            Me.columnRightAXISReadCL.Caption = "AXIS"
            Me.columnRightCOLReadCL.Caption = "COL"
            Me.columnRightCOLReadCL.MaxLength = 20
            Me.columnRightBCReadCL.Caption = "BC"
            Me.columnRightDIAReadCL.Caption = "DIA"
            Me.columnLeftSPHReadCL.Caption = "SPHERE"
            Me.columnLeftCYLReadCL.Caption = "CYL"
            Me.columnLeftAXISReadCL.Caption = "AXIS"
            Me.columnLeftCOLReadCL.Caption = "COL"
            Me.columnLeftBCReadCL.Caption = "BC"
            Me.columnLeftDIAReadCL.Caption = "DIA"
            Me.columnFinalRightSPHCL.Caption = "SPHERE"
            Me.columnFinalRightCYLCL.Caption = "CYL"
            Me.columnFinalRightAXISCL.Caption = "AXIS"
            Me.columnFinalRightCOLCL.Caption = "COL"
            Me.columnFinalRightBCCL.Caption = "BC"
            Me.columnFinalRightDIACL.Caption = "DIA"
            Me.columnFinalRightNearAddCL.Caption = "NEAR ADD"
            Me.columnFinalLeftSPHCL.Caption = "SPHERE"
            Me.columnFinalLeftCYLCL.Caption = "CYL"
            Me.columnFinalLeftAXISCL.Caption = "AXIS"
            Me.columnFinalLeftCOLCL.Caption = "COL"
            Me.columnFinalLeftBCCL.Caption = "BC"
            Me.columnFinalLeftDIACL.Caption = "DIA"
            Me.columnFinalLeftNearAddCL.Caption = "NEAR ADD"
            Me.columnCL_Type.Caption = "CL TYPE"
            Me.columnKReadingRight.Caption = "RIGHT"
            Me.columnKReadingLeft.Caption = "LEFT"
            Me.columnCorneaDIA.Caption = "CORNEA DIA"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnLensSide.Caption = "Lens Side"
            Me.columnLensSide.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusPackingListDOpticalContactLensRow() As AcCusPackingListDOpticalContactLensRow
            Return CType(Me.NewRow,AcCusPackingListDOpticalContactLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusPackingListDOpticalContactLensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusPackingListDOpticalContactLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusPackingListDOpticalContactLensRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusPackingListDOpticalContactLensRowChanged(Me, New AcCusPackingListDOpticalContactLensRowChangeEvent(CType(e.Row,AcCusPackingListDOpticalContactLensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusPackingListDOpticalContactLensRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusPackingListDOpticalContactLensRowChanging(Me, New AcCusPackingListDOpticalContactLensRowChangeEvent(CType(e.Row,AcCusPackingListDOpticalContactLensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusPackingListDOpticalContactLensRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusPackingListDOpticalContactLensRowDeleted(Me, New AcCusPackingListDOpticalContactLensRowChangeEvent(CType(e.Row,AcCusPackingListDOpticalContactLensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusPackingListDOpticalContactLensRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusPackingListDOpticalContactLensRowDeleting(Me, New AcCusPackingListDOpticalContactLensRowChangeEvent(CType(e.Row,AcCusPackingListDOpticalContactLensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusPackingListDOpticalContactLensRow(ByVal row As AcCusPackingListDOpticalContactLensRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21290AcCusPackingListMDM = New ims21290AcCusPackingListMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCusPackingListDOpticalContactLensDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcCusPackingListDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCusPackingListD As AcCusPackingListDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCusPackingListD = CType(Me.Table,AcCusPackingListDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusPackingListDID() As String
            Get
                Return CType(Me(Me.tableAcCusPackingListD.AcCusPackingListDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusPackingListD.AcCusPackingListDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusPackingListMID() As String
            Get
                Return CType(Me(Me.tableAcCusPackingListD.AcCusPackingListMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusPackingListD.AcCusPackingListMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcCusPackingListD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCusPackingListD.ItemNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

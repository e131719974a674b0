Option Strict Off
Option Explicit On

Partial Public Class ims21240AcCusSalesOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusSalesOrderDOpticalLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusSalesOrderDOpticalLensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusSalesOrderDOpticalLensRow(ByVal row As AcCusSalesOrderDOpticalLensRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusSalesOrderDOpticalLensRow(ByVal AcCusSalesOrderDOpticalLensID As String, ByVal AcCusSalesOrderMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal RightSPHSpec As Decimal, ByVal RightCYLSpec As Decimal, ByVal RightAXISSpec As Integer, ByVal RightPRISMSpec As String, ByVal RightVASpec As String, ByVal RightNearAddSpec As Decimal, ByVal LeftSPHSpec As Decimal, ByVal LeftCYLSpec As Decimal, ByVal LeftAXISSpec As Integer, ByVal LeftPRISMSpec As String, ByVal LeftVASpec As String, ByVal LeftNearAddSpec As Decimal, ByVal RightSPHRead As Decimal, ByVal RightCYLRead As Decimal, ByVal RightAXISRead As Integer, ByVal RightPRISMRead As String, ByVal RightVARead As String, ByVal LeftSPHRead As Decimal, ByVal LeftCYLRead As Decimal, ByVal LeftAXISRead As Integer, ByVal LeftPRISMRead As String, ByVal LeftVARead As String, ByVal PDDistanceRight As Decimal, ByVal PDDistanceLeft As Decimal, ByVal PDNearRight As Decimal, ByVal PDNearLeft As Decimal, ByVal SegmentRight As Decimal, ByVal SegmentLeft As Decimal, ByVal PupilRight As Decimal, ByVal PupilLeft As Decimal, ByVal LensIndex As Decimal, ByVal LensCoating As String, ByVal LensTint As String, ByVal LensDesignType As String, ByVal LensMaterialType As String, ByVal LensEdgingType As String, ByVal Remark As String, ByVal SpecType As String, ByVal LensSide As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcCusSalesOrderDOpticalLensRow
            Dim rowAcCusSalesOrderDOpticalLensRow As AcCusSalesOrderDOpticalLensRow = CType(Me.NewRow,AcCusSalesOrderDOpticalLensRow)
            Dim columnValuesArray() As Object = New Object() {AcCusSalesOrderDOpticalLensID, AcCusSalesOrderMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, RightSPHSpec, RightCYLSpec, RightAXISSpec, RightPRISMSpec, RightVASpec, RightNearAddSpec, LeftSPHSpec, LeftCYLSpec, LeftAXISSpec, LeftPRISMSpec, LeftVASpec, LeftNearAddSpec, RightSPHRead, RightCYLRead, RightAXISRead, RightPRISMRead, RightVARead, LeftSPHRead, LeftCYLRead, LeftAXISRead, LeftPRISMRead, LeftVARead, PDDistanceRight, PDDistanceLeft, PDNearRight, PDNearLeft, SegmentRight, SegmentLeft, PupilRight, PupilLeft, LensIndex, LensCoating, LensTint, LensDesignType, LensMaterialType, LensEdgingType, Remark, SpecType, LensSide, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcCusSalesOrderDOpticalLensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusSalesOrderDOpticalLensRow)
            Return rowAcCusSalesOrderDOpticalLensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusSalesOrderDOpticalLensID(ByVal AcCusSalesOrderDOpticalLensID As String) As AcCusSalesOrderDOpticalLensRow
            Return CType(Me.Rows.Find(New Object() {AcCusSalesOrderDOpticalLensID}),AcCusSalesOrderDOpticalLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusSalesOrderDOpticalLensDataTable = CType(MyBase.Clone,AcCusSalesOrderDOpticalLensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusSalesOrderDOpticalLensDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusSalesOrderDOpticalLensID = MyBase.Columns("AcCusSalesOrderDOpticalLensID")
            Me.columnAcCusSalesOrderMID = MyBase.Columns("AcCusSalesOrderMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnRightSPHSpec = MyBase.Columns("RightSPHSpec")
            Me.columnRightCYLSpec = MyBase.Columns("RightCYLSpec")
            Me.columnRightAXISSpec = MyBase.Columns("RightAXISSpec")
            Me.columnRightPRISMSpec = MyBase.Columns("RightPRISMSpec")
            Me.columnRightVASpec = MyBase.Columns("RightVASpec")
            Me.columnRightNearAddSpec = MyBase.Columns("RightNearAddSpec")
            Me.columnLeftSPHSpec = MyBase.Columns("LeftSPHSpec")
            Me.columnLeftCYLSpec = MyBase.Columns("LeftCYLSpec")
            Me.columnLeftAXISSpec = MyBase.Columns("LeftAXISSpec")
            Me.columnLeftPRISMSpec = MyBase.Columns("LeftPRISMSpec")
            Me.columnLeftVASpec = MyBase.Columns("LeftVASpec")
            Me.columnLeftNearAddSpec = MyBase.Columns("LeftNearAddSpec")
            Me.columnRightSPHRead = MyBase.Columns("RightSPHRead")
            Me.columnRightCYLRead = MyBase.Columns("RightCYLRead")
            Me.columnRightAXISRead = MyBase.Columns("RightAXISRead")
            Me.columnRightPRISMRead = MyBase.Columns("RightPRISMRead")
            Me.columnRightVARead = MyBase.Columns("RightVARead")
            Me.columnLeftSPHRead = MyBase.Columns("LeftSPHRead")
            Me.columnLeftCYLRead = MyBase.Columns("LeftCYLRead")
            Me.columnLeftAXISRead = MyBase.Columns("LeftAXISRead")
            Me.columnLeftPRISMRead = MyBase.Columns("LeftPRISMRead")
            Me.columnLeftVARead = MyBase.Columns("LeftVARead")
            Me.columnPDDistanceRight = MyBase.Columns("PDDistanceRight")
            Me.columnPDDistanceLeft = MyBase.Columns("PDDistanceLeft")
            Me.columnPDNearRight = MyBase.Columns("PDNearRight")
            Me.columnPDNearLeft = MyBase.Columns("PDNearLeft")
            Me.columnSegmentRight = MyBase.Columns("SegmentRight")
            Me.columnSegmentLeft = MyBase.Columns("SegmentLeft")
            Me.columnPupilRight = MyBase.Columns("PupilRight")
            Me.columnPupilLeft = MyBase.Columns("PupilLeft")
            Me.columnLensIndex = MyBase.Columns("LensIndex")
            Me.columnLensCoating = MyBase.Columns("LensCoating")
            Me.columnLensTint = MyBase.Columns("LensTint")
            Me.columnLensDesignType = MyBase.Columns("LensDesignType")
            Me.columnLensMaterialType = MyBase.Columns("LensMaterialType")
            Me.columnLensEdgingType = MyBase.Columns("LensEdgingType")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnSpecType = MyBase.Columns("SpecType")
            Me.columnLensSide = MyBase.Columns("LensSide")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
    End Class
    
End Class

Partial Public Class ims21280AcCusCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusCreditNoteDOpticalContactLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusCreditNoteDOpticalContactLensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusCreditNoteDOpticalContactLensRow(ByVal row As AcCusCreditNoteDOpticalContactLensRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusCreditNoteDOpticalContactLensRow( _
                    ByVal AcCusCreditNoteDOpticalContactLensID As String,  _
                    ByVal AcCusCreditNoteMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal RightSPHCL As Decimal,  _
                    ByVal RightCYLCL As Decimal,  _
                    ByVal RightAXISCL As Integer,  _
                    ByVal RightCOLCL As String,  _
                    ByVal RightBCCL As Decimal,  _
                    ByVal RightDIACL As Decimal,  _
                    ByVal RightNearAddCL As Decimal,  _
                    ByVal LeftSPHCL As Decimal,  _
                    ByVal LeftCYLCL As Decimal,  _
                    ByVal LeftAXISCL As Integer,  _
                    ByVal LeftCOLCL As String,  _
                    ByVal LeftBCCL As Decimal,  _
                    ByVal LeftDIACL As Decimal,  _
                    ByVal LeftNearAddCL As Decimal,  _
                    ByVal RightSPHReadCL As Decimal,  _
                    ByVal RightCYLReadCL As Decimal,  _
                    ByVal RightAXISReadCL As Integer,  _
                    ByVal RightCOLReadCL As String,  _
                    ByVal RightBCReadCL As Decimal,  _
                    ByVal RightDIAReadCL As Decimal,  _
                    ByVal LeftSPHReadCL As Decimal,  _
                    ByVal LeftCYLReadCL As Decimal,  _
                    ByVal LeftAXISReadCL As Integer,  _
                    ByVal LeftCOLReadCL As String,  _
                    ByVal LeftBCReadCL As Decimal,  _
                    ByVal LeftDIAReadCL As Decimal,  _
                    ByVal FinalRightSPHCL As Decimal,  _
                    ByVal FinalRightCYLCL As Decimal,  _
                    ByVal FinalRightAXISCL As Integer,  _
                    ByVal FinalRightCOLCL As String,  _
                    ByVal FinalRightBCCL As Decimal,  _
                    ByVal FinalRightDIACL As Decimal,  _
                    ByVal FinalRightNearAddCL As Decimal,  _
                    ByVal FinalLeftSPHCL As Decimal,  _
                    ByVal FinalLeftCYLCL As Decimal,  _
                    ByVal FinalLeftAXISCL As Integer,  _
                    ByVal FinalLeftCOLCL As String,  _
                    ByVal FinalLeftBCCL As Decimal,  _
                    ByVal FinalLeftDIACL As Decimal,  _
                    ByVal FinalLeftNearAddCL As Decimal,  _
                    ByVal CL_Type As String,  _
                    ByVal KReadingRight As Decimal,  _
                    ByVal KReadingLeft As Decimal,  _
                    ByVal CorneaDIA As Decimal,  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal LensSide As String) As AcCusCreditNoteDOpticalContactLensRow
            Dim rowAcCusCreditNoteDOpticalContactLensRow As AcCusCreditNoteDOpticalContactLensRow = CType(Me.NewRow,AcCusCreditNoteDOpticalContactLensRow)
            Dim columnValuesArray() As Object = New Object() {AcCusCreditNoteDOpticalContactLensID, AcCusCreditNoteMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, RightSPHCL, RightCYLCL, RightAXISCL, RightCOLCL, RightBCCL, RightDIACL, RightNearAddCL, LeftSPHCL, LeftCYLCL, LeftAXISCL, LeftCOLCL, LeftBCCL, LeftDIACL, LeftNearAddCL, RightSPHReadCL, RightCYLReadCL, RightAXISReadCL, RightCOLReadCL, RightBCReadCL, RightDIAReadCL, LeftSPHReadCL, LeftCYLReadCL, LeftAXISReadCL, LeftCOLReadCL, LeftBCReadCL, LeftDIAReadCL, FinalRightSPHCL, FinalRightCYLCL, FinalRightAXISCL, FinalRightCOLCL, FinalRightBCCL, FinalRightDIACL, FinalRightNearAddCL, FinalLeftSPHCL, FinalLeftCYLCL, FinalLeftAXISCL, FinalLeftCOLCL, FinalLeftBCCL, FinalLeftDIACL, FinalLeftNearAddCL, CL_Type, KReadingRight, KReadingLeft, CorneaDIA, Remark, CreateBy, CreateDate, EditBy, EditDate, Stamp, LensSide}
            rowAcCusCreditNoteDOpticalContactLensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusCreditNoteDOpticalContactLensRow)
            Return rowAcCusCreditNoteDOpticalContactLensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusCreditNoteDOpticalContactLensID(ByVal AcCusCreditNoteDOpticalContactLensID As String) As AcCusCreditNoteDOpticalContactLensRow
            Return CType(Me.Rows.Find(New Object() {AcCusCreditNoteDOpticalContactLensID}),AcCusCreditNoteDOpticalContactLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusCreditNoteDOpticalContactLensDataTable = CType(MyBase.Clone,AcCusCreditNoteDOpticalContactLensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusCreditNoteDOpticalContactLensDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusCreditNoteDOpticalContactLensID = MyBase.Columns("AcCusCreditNoteDOpticalContactLensID")
            Me.columnAcCusCreditNoteMID = MyBase.Columns("AcCusCreditNoteMID")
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
        
    End Class
    
End Class

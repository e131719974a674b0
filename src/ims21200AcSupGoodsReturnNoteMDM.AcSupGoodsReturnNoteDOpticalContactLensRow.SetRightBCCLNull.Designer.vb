Option Strict Off
Option Explicit On

Partial Public Class ims21200AcSupGoodsReturnNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReturnNoteDOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightBCCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightDIACLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIACLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightDIACLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIACLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightNearAddCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightNearAddCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightNearAddCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightNearAddCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftSPHCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftSPHCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftCYLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftCYLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftAXISCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftAXISCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftCOLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftCOLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftBCCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftBCCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftDIACLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIACLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftDIACLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIACLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftNearAddCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftNearAddCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftNearAddCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftNearAddCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightSPHReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightSPHReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightCYLReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightCYLReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightAXISReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightAXISReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightCOLReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightCOLReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightBCReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightBCReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightDIAReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIAReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightDIAReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIAReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftSPHReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftSPHReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftCYLReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftCYLReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftAXISReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftAXISReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftCOLReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftCOLReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftBCReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftBCReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeftDIAReadCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIAReadCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeftDIAReadCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIAReadCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightSPHCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightSPHCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightSPHCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightSPHCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightCYLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCYLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightCYLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCYLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightAXISCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightAXISCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightAXISCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightAXISCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightCOLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCOLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightCOLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCOLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightBCCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightBCCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightBCCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightBCCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightDIACLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightDIACLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightDIACLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightDIACLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalRightNearAddCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightNearAddCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalRightNearAddCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightNearAddCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftSPHCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftSPHCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftSPHCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftSPHCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftCYLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCYLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftCYLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCYLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftAXISCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftAXISCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftAXISCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftAXISCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftCOLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCOLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftCOLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCOLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftBCCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftBCCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftBCCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftBCCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftDIACLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftDIACLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftDIACLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftDIACLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinalLeftNearAddCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftNearAddCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinalLeftNearAddCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftNearAddCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCL_TypeNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CL_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCL_TypeNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CL_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKReadingRightNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingRightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKReadingRightNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingRightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKReadingLeftNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingLeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKReadingLeftNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingLeftColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

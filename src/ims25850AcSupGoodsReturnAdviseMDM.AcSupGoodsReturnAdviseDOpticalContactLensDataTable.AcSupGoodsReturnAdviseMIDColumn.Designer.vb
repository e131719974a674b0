Option Strict Off
Option Explicit On

Partial Public Class ims25850AcSupGoodsReturnAdviseMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReturnAdviseDOpticalContactLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupGoodsReturnAdviseDOpticalContactLensRow)
        
        ''' <summary>
        ''' Each column property returns the DataColumn object held in its field, not a copy.
        ''' Changes made through it, such as to AllowDBNull, DefaultValue or Expression, apply to
        ''' the table itself. DebuggerNonUserCode makes the debugger step over these accessors by
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupGoodsReturnAdviseMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupGoodsReturnAdviseMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        ''' <summary>
        ''' This starts the right-eye prescription group: sphere, cylinder, axis, colour, base
        ''' curve, diameter and near addition. The left-eye group from LeftSPHCL on follows the same
        ''' order, so code that pairs the eyes by position depends on both groups keeping it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightSPHCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightSPHCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightCYLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightCYLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightAXISCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightAXISCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightCOLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightCOLCL
            End Get
        End Property
        
        ''' <summary>
        ''' The base-curve prescription column is BCCL, but its reading counterpart is BCReadCL, not
        ''' BCCLReadCL. Keep this in mind when mapping a prescription column to its reading column
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightBCCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightBCCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightDIACLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightDIACL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightNearAddCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightNearAddCL
            End Get
        End Property
        
        ''' <summary>
        ''' This starts the left-eye prescription group. Its seven members line up one to one with
        ''' the right-eye group above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftSPHCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftSPHCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCYLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCYLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftAXISCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftAXISCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCOLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCOLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftBCCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftBCCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftDIACLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftDIACL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftNearAddCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftNearAddCL
            End Get
        End Property
        
        ''' <summary>
        ''' The reading columns cover six values per eye: SPH, CYL, AXIS, COL, BC and DIA. They have
        ''' no NearAdd column, unlike the prescription and final groups, which have seven. Code that
        ''' walks all three groups in the same way must skip NearAdd for readings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightSPHReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightSPHReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightCYLReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightCYLReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightAXISReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightAXISReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightCOLReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightCOLReadCL
            End Get
        End Property
        
        ''' <summary>
        ''' This column is named BCReadCL, while the prescription column is RightBCCL and the final
        ''' one is FinalRightBCCL. Column names built by joining a side, a field and a group suffix
        ''' will not find all three with one rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightBCReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightBCReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightDIAReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightDIAReadCL
            End Get
        End Property
        
        ''' <summary>
        ''' This starts the left-eye readings. Like the right-eye readings, it has six members and
        ''' no NearAdd.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftSPHReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftSPHReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCYLReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCYLReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftAXISReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftAXISReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCOLReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCOLReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftBCReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftBCReadCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftDIAReadCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftDIAReadCL
            End Get
        End Property
        
        ''' <summary>
        ''' This starts the final right-eye values. They have the same seven members as the
        ''' prescription group, NearAdd included, and stay separate from both the prescription
        ''' columns and the reading columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightSPHCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightSPHCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightCYLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightCYLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightAXISCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightAXISCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightCOLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightCOLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightBCCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightBCCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightDIACLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightDIACL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalRightNearAddCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalRightNearAddCL
            End Get
        End Property
        
        ''' <summary>
        ''' This starts the final left-eye values. They mirror the final right-eye group member for
        ''' member.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftSPHCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftSPHCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftCYLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftCYLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftAXISCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftAXISCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftCOLCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftCOLCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftBCCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftBCCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftDIACLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftDIACL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalLeftNearAddCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalLeftNearAddCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CL_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL_Type
            End Get
        End Property
        
        ''' <summary>
        ''' A KReading column is kept per side, while CorneaDIA below is a single column shared by
        ''' both eyes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KReadingRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKReadingRight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KReadingLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKReadingLeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorneaDIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorneaDIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        ''' <summary>
        ''' CreateBy, CreateDate, EditBy and EditDate form the audit group. EditBy and EditDate are
        ''' separate from the create pair, so an edit can change them without touching the create
        ''' values.
        ''' </summary>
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
        
        ''' <summary>
        ''' LensSide sits apart from the audit fields above it. It is a per-line value, not one
        ''' written when the row is saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensSideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensSide
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from property grids and designers. Count still works in
        ''' code. It always equals Rows.Count and is 0 for an empty table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Deleted rows that are not yet accepted stay in Rows, so they are still counted
                ' here until AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupGoodsReturnAdviseDOpticalContactLensRow
            Get
                ' Me.Rows(index) throws IndexOutOfRangeException when index is negative or not
                ' below Count. CType then throws InvalidCastException if the row at that position
                ' is not an AcSupGoodsReturnAdviseDOpticalContactLensRow. Valid indexes run from 0
                ' to Count - 1, so a table with three rows accepts 0, 1 and 2 and rejects 3.
                Return CType(Me.Rows(index),AcSupGoodsReturnAdviseDOpticalContactLensRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Takes a row that already exists but is detached. Adding it gives it the Added state, so
        ''' it is counted as an insert when changes are collected, and it is passed to the table's
        ''' row-change handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupGoodsReturnAdviseDOpticalContactLensRow(ByVal row As AcSupGoodsReturnAdviseDOpticalContactLensRow)
            ' DataRowCollection.Add rejects Nothing with ArgumentNullException. It rejects a row
            ' that belongs to another table, or that is already in this one, with
            ' ArgumentException. A row that breaks a unique or foreign-key constraint on the table
            ' is rejected with a constraint exception, and the table is left unchanged.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class

' Gives typed access to the rows of two tables in a DataSet. For one row class, paired methods
' report whether a column holds DBNull and write DBNull into it. For the other, properties read
' and write each column with a cast to String, Date or Integer. Every member reaches its
' DataColumn through the row's cached typed-table field, so the owning table's column objects are
' the only state they share. The row constructor must bind the row to its table before any
' property can resolve a column. The audit getters turn a DBNull cast failure into a
' StrongTypingException, while the other getters let the InvalidCastException propagate unchanged.
Partial Public Class ims20750AcPromotionBuyAndFreePlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionBuyAndFreePlanSchStockExRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when AcStockID holds DBNull, by passing the column object from the row's
        ''' typed table to DataRow.IsNull. Callers should test this before casting the field,
        ''' because a VB cast of DBNull to String or a numeric type throws InvalidCastException
        ''' rather than giving an empty or zero value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDNull() As Boolean
            ' IsNull with a DataColumn reads the row's current version. On a row that has been
            ' deleted but not yet accepted, that version is gone, so the call throws
            ' DeletedRowInaccessibleException instead of returning a result.
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockID by storing Convert.DBNull, which is the same object as DBNull.Value.
        ''' The write uses the normal DataRow indexer, so ColumnChanging and ColumnChanged fire, and
        ''' a row in the Unchanged state becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDNull()
            ' If the column was defined with AllowDBNull set to False, this assignment is rejected
            ' with a NoNullAllowedException and the field keeps its old value.
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only for DBNull in AcStockUOMID. A False result means a value is present, but that
        ''' value may still be an empty string or zero, because IsNull makes no other distinction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUOMIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AcStockUOMID. If the row is inside BeginEdit, the change stays in the
        ''' proposed version until EndEdit commits it or CancelEdit drops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUOMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockDescription1. The lookup uses the cached column object instead of the
        ''' column name, so no name search runs and a later rename of the column in the schema does
        ''' not break the call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockDescription1Column)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into StockDescription1 and touches no other column. Each Set method in this
        ''' class writes exactly one field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription1Null()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockDescription1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' StockDescription1 and StockDescription2 are tested independently, so a row can hold
        ''' either one, both or neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockDescription2Column)
        End Function
        
        ''' <summary>
        ''' Clearing StockDescription2 leaves StockDescription1 as it was, and the reverse also
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription2Null()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockDescription2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test StockUOMRate with this method before doing arithmetic with it. A cast of DBNull to
        ''' a number throws InvalidCastException instead of yielding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockUOMRateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockUOMRateColumn)
        End Function
        
        ''' <summary>
        ''' Worked example: a row loaded with StockUOMRate 12 holds DBNull after this call, and
        ''' IsStockUOMRateNull then returns True. While the row is Modified, RejectChanges restores
        ''' the original 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockUOMRateNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockUOMRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in AcStockBrandID. The matching AcStockBrandDesc is a separate column
        ''' with its own test, so one can be null while the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockBrandIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockBrandIDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into AcStockBrandID only. AcStockBrandDesc is not cleared with it, so a
        ''' caller that wants both empty must call both Set methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockBrandIDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockBrandIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AcStockCategoryID. Like every Is method here, it reads the value without
        ''' changing it, so row state and change events are unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockCategoryIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockCategoryID. Calling it on a field that already holds DBNull still goes
        ''' through the indexer, so change events still fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockCategoryIDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockCategoryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks whether AcStockGroupID is DBNull, using the column object cached in the typed
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockGroupIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull into AcStockGroupID. On a Detached row, created but not yet added to its
        ''' table, the value goes into the row's own record, and the row state stays Detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockGroupIDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether AcStockColorID holds DBNull. The result reflects the current version,
        ''' including uncommitted edits made on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockColorIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockColorIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockColorID. After AcceptChanges, the DBNull becomes the original value, and
        ''' RejectChanges can no longer bring back the earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockColorIDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockColorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AcStockSizeID, following the same column-object pattern as the other ID
        ''' tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockSizeIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockSizeIDColumn)
        End Function
        
        ''' <summary>
        ''' Sets AcStockSizeID to DBNull through the row indexer, so constraint checks and column
        ''' events apply as they would for any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockSizeIDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockSizeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' AcStockUDGroup1ID, AcStockUDGroup2ID and AcStockUDGroup3ID are three distinct columns,
        ''' each with its own null test. This one covers only the first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup1IDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup1IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockUDGroup1ID alone. The second and third UDGroup ID columns are not
        ''' affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1IDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AcStockUDGroup2ID, which is independent of the first and third UDGroup
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2IDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup2IDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into AcStockUDGroup2ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2IDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in AcStockUDGroup3ID, the last of the three numbered UDGroup ID columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3IDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup3IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockUDGroup3ID. The matching AcStockUDGroup3Desc is a separate column and
        ''' keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3IDNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup3IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Begins the description columns, which mirror the ID columns above. This one tests
        ''' AcStockUOMDesc for DBNull, and an empty string counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUOMDescColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AcStockUOMDesc. AcStockUOMID is left unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMDescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUOMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AcStockBrandDesc, independent of AcStockBrandID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockBrandDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockBrandDescColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockBrandDesc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockBrandDescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockBrandDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks AcStockCategoryDesc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockCategoryDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockCategoryDescColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into AcStockCategoryDesc. On a row inside BeginEdit, the value stays
        ''' proposed until EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockCategoryDescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockCategoryDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether AcStockGroupDesc holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockGroupDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockGroupDescColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockGroupDesc without touching AcStockGroupID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockGroupDescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockGroupDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AcStockColorDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockColorDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockColorDescColumn)
        End Function
        
        ''' <summary>
        ''' Sets AcStockColorDesc to DBNull. This counts as a change, so an Unchanged row moves to
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockColorDescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockColorDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks AcStockSizeDesc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockSizeDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockSizeDescColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into AcStockSizeDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockSizeDescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockSizeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for AcStockUDGroup1Desc, the description column that pairs with
        ''' AcStockUDGroup1ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup1DescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup1DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockUDGroup1Desc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1DescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in AcStockUDGroup2Desc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2DescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup2DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears AcStockUDGroup2Desc alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2DescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks AcStockUDGroup3Desc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3DescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup3DescColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into AcStockUDGroup3Desc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3DescNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.AcStockUDGroup3DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockArticleNo. StockArticleNoFree is a separate column with its own test,
        ''' so the two can differ in whether they are null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockArticleNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockArticleNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockArticleNo and leaves StockArticleNoFree as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockArticleNoNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockArticleNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test StockCost here before any numeric use, because casting DBNull to a number throws
        ''' InvalidCastException. Example: a cost of 0 gives False, and only a missing cost gives
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCostNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockCostColumn)
        End Function
        
        ''' <summary>
        ''' Sets StockCost to DBNull, which is not the same as storing 0. Afterward IsStockCostNull
        ''' returns True, whereas after storing 0 it would return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCostNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockArticleNoFree, kept separate from StockArticleNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockArticleNoFreeNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockArticleNoFreeColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockArticleNoFree only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockArticleNoFreeNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockArticleNoFreeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks StockCostFree for DBNull independently of StockCost. A row can hold a StockCost
        ''' of 5 while StockCostFree is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCostFreeNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockCostFreeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into StockCostFree. StockCost keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCostFreeNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.StockCostFreeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in SupplierPrice. Like the cost columns, a stored 0 gives False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.SupplierPriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears SupplierPrice. If AllowDBNull is False on this column, the write is rejected with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierPriceNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.SupplierPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SupplierRemark, the last column this class exposes a null test for.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.SupplierRemarkColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull into SupplierRemark, ending the set of paired null helpers for this row
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierRemarkNull()
            Me(Me.tableAcvw_AcPromotionBuyAndFreePlanSchStockEx.SupplierRemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionBuyAndFreePlanRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Constructor for one row of AcPromotionBuyAndFreePlan. A DataRowBuilder can only be
        ''' obtained from a DataTable, so rows of this type are created through their table, for
        ''' example with NewRow or during a load, not constructed directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first. It attaches the row to its table, and Me.Table
            ' is unavailable until it has done so.
            MyBase.New(rb)
            ' Caches the owning table as its typed class so that each property can reach its
            ' column by field access. If the table is some other DataTable type, CType throws
            ' InvalidCastException and no row is created.
            Me.tableAcPromotionBuyAndFreePlan = CType(Me.Table,AcPromotionBuyAndFreePlanDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes AcPromotionBuyAndFreePlanID as a String without a DBNull guard. A
        ''' DBNull value makes the getter throw InvalidCastException directly, not
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.AcPromotionBuyAndFreePlanIDColumn),String)
            End Get
            Set
                ' The assignment goes through DataRow validation. The value is converted to the
                ' column's DataType, and a MaxLength limit or a unique or primary key constraint
                ' on the table can reject it with an exception.
                Me(Me.tableAcPromotionBuyAndFreePlan.AcPromotionBuyAndFreePlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to AcPromotionBuyAndFreePlanRefNo. A stored empty string comes back as
        ''' empty, and only DBNull makes the cast fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanRefNo() As String
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.AcPromotionBuyAndFreePlanRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionBuyAndFreePlan.AcPromotionBuyAndFreePlanRefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to AcPromotionBuyAndFreePlanDesc, with the same unguarded cast as the ID
        ''' and RefNo properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.AcPromotionBuyAndFreePlanDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionBuyAndFreePlan.AcPromotionBuyAndFreePlanDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes AcCompanyID as a String. A DBNull value throws InvalidCastException
        ''' from the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionBuyAndFreePlan.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns PlanStartDate as a Date. The getter has no handler, so a DBNull value makes it
        ''' throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlanStartDate() As Date
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.PlanStartDateColumn),Date)
            End Get
            Set
                ' Stores the given Date exactly as passed. Nothing here compares it with
                ' PlanEndDate.
                Me(Me.tableAcPromotionBuyAndFreePlan.PlanStartDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to PlanEndDate, with an unguarded cast like PlanStartDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlanEndDate() As Date
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.PlanEndDateColumn),Date)
            End Get
            Set
                ' Writes PlanEndDate with no check against PlanStartDate, so the order of the two
                ' dates depends entirely on the callers.
                Me(Me.tableAcPromotionBuyAndFreePlan.PlanEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the plan dates, this getter wraps its cast. A DBNull CreateDate raises
        ''' StrongTypingException, with the original InvalidCastException kept as its inner
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table so the failing read can be
                    ' traced. Passing e preserves the original cast failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionBuyAndFreePlan' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date cannot hold DBNull, so assigning Nothing here stores the Date default
                ' value, DateTime.MinValue, instead of clearing the column.
                Me(Me.tableAcPromotionBuyAndFreePlan.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads CreateBy as a String. A DBNull value is reported as StrongTypingException instead
        ''' of a bare cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the InvalidCastException thrown when CreateBy is DBNull, so callers
                    ' can catch one exception type for all the audit columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionBuyAndFreePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionBuyAndFreePlan.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns EditDate as a Date, using the same StrongTypingException wrapping as CreateDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' Raised when EditDate is DBNull. To avoid the exception, test first with
                    ' DataRow.IsNull on EditDateColumn.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionBuyAndFreePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionBuyAndFreePlan.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to EditBy, with a wrapped cast like CreateBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Converts the cast failure for a DBNull EditBy into StrongTypingException,
                    ' keeping the cause as its inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionBuyAndFreePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionBuyAndFreePlan.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads Stamp with a direct cast to Integer. For example, a stored 3 returns 3, while
        ''' DBNull throws InvalidCastException because there is no handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionBuyAndFreePlan.StampColumn),Integer)
            End Get
            Set
                ' Stores exactly the Integer given. The setter does no increment or comparison, so
                ' any change to Stamp comes from the caller.
                Me(Me.tableAcPromotionBuyAndFreePlan.StampColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

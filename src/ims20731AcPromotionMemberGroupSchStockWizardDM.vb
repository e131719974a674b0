' Holds typed accessors and change-event argument types for a DataSet that describes promotion
' member-group plans, their schedule stock rows and their stock-group rows. The row classes wrap
' the untyped DataRow indexer. Each property or helper reads or writes one column through the
' column object exposed by the row's owning typed table, so every call depends on that table
' reference being set when the row was built. Nullable columns come as pairs: an Is...Null check
' and a Set...Null writer. The check lets a caller avoid the failure a typed getter raises on
' DBNull. The change-event classes pair a row with the DataRowAction that affected it, and pass
' both to handlers of table events.
Option Strict Off
Option Explicit On

Partial Public Class ims20731AcPromotionMemberGroupSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMemberGroupPlanSchStockRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the first user-defined group ID on this stock row by storing DBNull, so a later
        ''' IsNull on that column returns True. If the row was Unchanged, the write moves its
        ''' RowState to Modified, so the clear appears in GetChanges like any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1IDNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so the value stored here is
            ' exactly the marker that DataRow.IsNull tests for.
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the second user-defined group ID for DBNull in the row's default version. That is
        ''' the Current version, or the Proposed version while BeginEdit is open. So after
        ''' SetAcStockUDGroup2IDNull it returns True even though the Original version may still hold
        ''' the earlier ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2IDNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup2IDColumn)
        End Function
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger step over these accessors, so with
        ''' Just My Code enabled, a breakpoint or step-into lands in the caller instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2IDNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row that has been deleted, this check throws DeletedRowInaccessibleException
        ''' instead of returning a Boolean, because the row no longer has a default version to read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3IDNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup3IDColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the same column object that IsAcStockUDGroup3IDNull reads. This
        ''' keeps the pair consistent for as long as the table exposes that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3IDNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup3IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a missing unit-of-measure description from an empty one. An empty string
        ''' is a stored, non-null value, so it makes this return False; only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUOMDescColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull succeeds only when the column allows nulls. If AllowDBNull is False on
        ''' this column, the assignment throws NoNullAllowedException and the row keeps its previous
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMDescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUOMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: after SetAcStockBrandDescNull this returns True. Assigning any string
        ''' afterwards, even "", makes it return False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockBrandDescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockBrandDescColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the brand description affects this column only; every other column on the row
        ''' keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockBrandDescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockBrandDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the same way whether the category description was never filled or was cleared
        ''' explicitly. Both leave DBNull in the column, and this check cannot tell the two apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockCategoryDescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockCategoryDescColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block this write lands in the Proposed version. CancelEdit discards
        ''' it, and EndEdit makes it Current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockCategoryDescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockCategoryDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The group description is checked on the stock row itself, independently of the
        ''' AcStockGroupDesc held on stock-group rows; neither check looks at the other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockGroupDescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockGroupDescColumn)
        End Function
        
        ''' <summary>
        ''' Sets the stock row's group description to DBNull without touching any stock-group row
        ''' that carries a matching description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockGroupDescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockGroupDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. Whitespace or any other string counts as a present color
        ''' description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockColorDescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockColorDescColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the color description follows the same rule as the other Set...Null helpers.
        ''' The row becomes Modified unless it is Added, in which case it stays Added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockColorDescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockColorDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Size description check; a typical display path tests this first and substitutes its own
        ''' placeholder, since reading a DBNull column through a typed cast fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockSizeDescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockSizeDescColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the size description; calling it twice in a row leaves the same state
        ''' as calling it once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockSizeDescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockSizeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The three user-defined group descriptions each have their own pair. Clearing one leaves
        ''' the other two, and all three group IDs, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup1DescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup1DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the first user-defined group description; the matching AcStockUDGroup1ID
        ''' column is left as it was, so a row can hold an ID with no description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1DescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the second user-defined group description in the row's default version, as the
        ''' other checks do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2DescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup2DescColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the second user-defined group description; column change events on the
        ''' table fire for this write like for any assigned value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2DescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Third user-defined group description check; a deleted row makes it throw rather than
        ''' return, as with the ID checks above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3DescNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup3DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears the third user-defined group description with the same DBNull marker used across
        ''' this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3DescNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.AcStockUDGroup3DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a cost of 0 is a stored number and makes this return False. Only a row
        ''' whose cost column holds DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCostNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.StockCostColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the cost stores DBNull, not zero, so code that sums costs has to skip rows
        ''' where IsStockCostNull is True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCostNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.StockCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The article number check reads only this column and does not test any other stock
        ''' identifier on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockArticleNoNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.StockArticleNoColumn)
        End Function
        
        ''' <summary>
        ''' Removes the article number by writing DBNull; the row's key columns are not affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockArticleNoNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.StockArticleNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Supplier price is nullable separately from the stock cost. A row can carry one without
        ''' the other, and each has its own check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.SupplierPriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears the supplier price; IsSupplierPriceNull then returns True while IsStockCostNull
        ''' keeps its own answer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierPriceNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.SupplierPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The supplier remark check treats an empty remark as present; only DBNull counts as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStock.SupplierRemarkColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the supplier remark, the last of the nullable columns handled by this
        ''' row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierRemarkNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStock.SupplierRemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table AcPromotionMemberGroupPlanSchStockGroup.
    '''</summary>
    Public Class AcPromotionMemberGroupPlanSchStockGroupRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning stock-group table, cached once in the constructor. Each
        ''' accessor can then reach its column objects without recasting Me.Table on every call.
        ''' </summary>
        Private tableAcPromotionMemberGroupPlanSchStockGroup As AcPromotionMemberGroupPlanSchStockGroupDataTable
        
        ''' <summary>
        ''' This Friend constructor is callable only from within the same assembly. DataTable passes
        ''' in a DataRowBuilder while creating a row, for example through NewRow, and the base
        ''' constructor binds the row to that table before the cast below runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row's table to be the stock-group table type. If the builder
            ' belongs to any other DataTable, CType raises InvalidCastException and the row is
            ' never constructed.
            Me.tableAcPromotionMemberGroupPlanSchStockGroup = CType(Me.Table,AcPromotionMemberGroupPlanSchStockGroupDataTable)
        End Sub
        
        ''' <summary>
        ''' Read without a DBNull guard: if this ID column holds DBNull, the CType to String raises
        ''' a plain InvalidCastException, not the StrongTypingException used by the audit columns.
        ''' This class offers no Is...Null helper for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchStockGroupID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcPromotionMemberGroupPlanSchStockGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcPromotionMemberGroupPlanSchStockGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded like the ID above. The plan ID is stored as a plain string, and nothing in
        ''' this class checks that a matching plan row exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcPromotionMemberGroupPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcPromotionMemberGroupPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the batch ID that this stock-group row belongs to. It follows the same unguarded
        ''' read, so DBNull here fails with InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcPromotionMemberGroupPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcPromotionMemberGroupPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stock-group ID is read and written as a string with no null handling. Assigning a
        ''' value goes straight to the column through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcStockGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The audit columns wrap the read in Try, so a DBNull surfaces as a StrongTypingException
        ''' whose message names the column and table. The original InvalidCastException is kept as
        ''' InnerException. Calling IsCreateByNull first avoids the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionMemberGroupPlanSchStockGroup"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so assigning Nothing stores Date.MinValue (1 January 0001) rather
        ''' than DBNull. SetCreateDateNull is the way to empty this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' CType to Date fails on DBNull with InvalidCastException. The Catch below
                    ' converts that into the row-level exception with the column name.
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionMemberGroupPlanSchStockGrou"& _ 
                            "p' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as CreateBy. A row that was never edited may hold DBNull here, and
        ''' then this getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionMemberGroupPlanSchStockGroup' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' On a freshly added row this column is DBNull unless the table gives it a default value,
        ''' so reading EditDate before any edit is recorded throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionMemberGroupPlanSchStockGroup'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is an Integer with no DBNull guard and no Is...Null pair, so DBNull here fails on
        ''' read with InvalidCastException. This class returns and stores the value as given, with
        ''' no increment or comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also unguarded, unlike the audit strings. A stock-group row loaded without its
        ''' description throws on first read instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcStockGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four audit columns are the only columns of this row with null helpers. They match
        ''' the four properties whose getters catch the cast failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull to CreateBy is how a caller empties it. Assigning an empty string stores
        ''' "" and keeps IsCreateByNull False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checking this before reading CreateDate avoids the StrongTypingException raised by its
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way shown to give CreateDate a null value, because the Date setter
        ''' cannot carry DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for rows whose editor was never recorded. That makes it a cheap test before
        ''' EditBy is read for display.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Clears the editor name by storing DBNull; EditDate is left unchanged, so the two audit
        ''' fields can disagree after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EditDate check, needed before the getter for the same reason as CreateDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Empties EditDate with DBNull; assigning Nothing through the property would store
        ''' Date.MinValue instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionMemberGroupPlanSchStockGroup.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionMemberGroupPlanSchMemGrpRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the member-group row that the event concerns. DataRow is a class, so a
        ''' handler sees the live row, and edits made through it change the table.
        ''' </summary>
        Private eventRow As AcPromotionMemberGroupPlanSchMemGrpRow
        
        ''' <summary>
        ''' The DataRowAction behind the event, for example Add for a newly added row, Change for an
        ''' edited value, Delete for a removal, or Commit after AcceptChanges.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are fixed at construction. With no setters, a handler cannot swap the row or
        ''' the action that later handlers of the same event will see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanSchMemGrpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanSchMemGrpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionMemberGroupPlanSchPromoDayRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row of the promotion-day table carried by this event. It is the same object the table
        ''' holds, not a snapshot taken when the event was raised.
        ''' </summary>
        Private eventRow As AcPromotionMemberGroupPlanSchPromoDayRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor stores its arguments as given without checking them. A Nothing row
        ''' passed in is returned as Nothing by Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanSchPromoDayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanSchPromoDayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionMemberGroupPlanSchPromoMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Promotion row carried to handlers. When Action is Delete and the event fires after the
        ''' deletion, reading the row's current values throws DeletedRowInaccessibleException, while
        ''' a row that existed before the change still exposes its Original version.
        ''' </summary>
        Private eventRow As AcPromotionMemberGroupPlanSchPromoMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The argument order is row first, then action, the same as every other change-event class
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanSchPromoMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanSchPromoMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionMemberGroupPlanSchPromoMBatchRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Batch row for the event. Handlers that compare batch IDs read them from this row at the
        ''' moment they run, not at the moment the change happened.
        ''' </summary>
        Private eventRow As AcPromotionMemberGroupPlanSchPromoMBatchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanSchPromoMBatchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored reference each time, so repeated calls within one handler yield the
        ''' same object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanSchPromoMBatchRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionMemberGroupPlanSchStockRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stock row carried by the event. Its nullable columns can be tested with the Is...Null
        ''' helpers of AcPromotionMemberGroupPlanSchStockRow before a handler reads them.
        ''' </summary>
        Private eventRow As AcPromotionMemberGroupPlanSchStockRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' A stock-row event is built with its row and action once; neither value changes for the
        ''' lifetime of this object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanSchStockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanSchStockRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler branch on the kind of change. For example, it can act only when Action
        ''' equals DataRowAction.Add and ignore Commit notifications raised by AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

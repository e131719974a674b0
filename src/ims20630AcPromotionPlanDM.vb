' Gives typed read and write access to one row of the Acvw_AcPromotionPlanAdhStockEx table held
' inside the ims20630AcPromotionPlanDM DataSet. Each property finds its cell through a column
' object taken from the row's owning table, casts the boxed value to String, Decimal or Integer,
' and turns the InvalidCastException that a DBNull cell causes into a StrongTypingException naming
' the column and table. Setters write straight through the DataRow indexer, so the usual DataTable
' rules apply: type conversion, column change events and row-state tracking. The Is...Null and
' Set...Null pairs test or clear columns by comparing against DBNull, with no cast involved, so
' callers can check a column before reading it and clear it without a placeholder value.
Option Strict Off
Option Explicit On

Partial Public Class ims20630AcPromotionPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionPlanAdhStockExRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes AcStockColorID as a String. The two attributes make the debugger step
        ''' over these accessors, so to trace a bad value, set the breakpoint in the calling code
        ''' rather than here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                ' The Try catches only the cast failure. Anything else the indexer throws passes
                ' out unchanged, for example DeletedRowInaccessibleException when the row has been
                ' deleted.
                Try 
                    ' Indexing by the DataColumn object rather than by name skips a name lookup.
                    ' Outside an edit the indexer returns the current version of the cell, and a
                    ' DBNull there makes CType fail.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the inner exception, so the
                    ' failing conversion stays visible in the stack trace. The message is split
                    ' across two literals, which join into one sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'Acvw_AcPromotionPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through DataRow's indexer, which raises ColumnChanging and
                ' ColumnChanged on the table. For an attached Unchanged row outside BeginEdit, it
                ' also moves RowState to Modified at once.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockColorIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for AcStockSizeID. A DBNull cell throws instead of returning Nothing or an
        ''' empty string, so a caller that wants a default must call the row's IsNull on this column
        ''' first or catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Try 
                    ' Example: a cell holding "M" returns "M". A newly added row that was never
                    ' given a value holds the column's DefaultValue, which is DBNull unless the
                    ' table sets another, and that row lands in the Catch below.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockSizeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is rewrapped. The message always says DBNull, even
                    ' if the cast failed because the cell held some other non-convertible object.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeID' in table 'Acvw_AcPromotionPlanAdhStockEx' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' Nothing here checks length. If the DataColumn has a MaxLength, a longer string
                ' is rejected by the DataTable with an ArgumentException at the moment of
                ' assignment, and the old value stays.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockUDGroup1ID, AcStockUDGroup2ID and AcStockUDGroup3ID are identical apart from the
        ''' column they address. When changing the behaviour of one, keep the other two in step so
        ''' that callers see them act alike.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try 
                    ' Returns the String in the cell as is, with no trimming. A value stored with
                    ' trailing spaces comes back with them, and that matters when it is compared
                    ' with another ID.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'Acvw_AcPromotionPlanAdhStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing an equal value still raises the column change events, and an Unchanged
                ' row still becomes Modified.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second of the three parallel group ID accessors. It follows the same DBNull rule: read
        ''' only after confirming that the cell is not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup2IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Callers that catch this exception can read InnerException to tell a DBNull
                    ' cell apart from other failures raised before the cast.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2ID' in table 'Acvw_AcPromotionPlanAdhStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit this write goes to the proposed version and becomes current
                ' only at EndEdit. CancelEdit discards it.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup2IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third parallel group ID accessor. It has the same String cast and the same exception
        ''' wrapping as the other two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup3IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3ID' in table 'Acvw_AcPromotionPlanAdhStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' No validation happens here. Any rule about which group IDs are acceptable has to
                ' be enforced by the caller or by table constraints before or during this
                ' assignment.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup3IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockUOMDesc is read and written as plain text. Nothing in this class links it to any
        ''' ID column, so setting one never updates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Try 
                    ' The value is returned exactly as stored. Formatting or localisation is up to
                    ' whoever displays it.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUOMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDesc' in table 'Acvw_AcPromotionPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockBrandDesc follows the same read pattern. A DBNull cell throws, while an empty
        ''' string is a real value and comes back as "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Try 
                    ' Example: if the cell holds "" this returns "" without error. Only a DBNull
                    ' cell reaches the Catch, which is why IsNull and an empty-string check are
                    ' separate questions.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockBrandDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandDesc' in table 'Acvw_AcPromotionPlanAdhStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockCategoryDesc works as a text column like the other description accessors. Its
        ''' getter has the same exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockCategoryDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'Acvw_AcPromotionPlanAdhStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a new category description leaves AcStockGroupDesc and the other
                ' description cells untouched. Each cell changes only through its own setter or
                ' the row indexer.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockGroupDesc uses the same String cast and DBNull wrapping as the neighbouring
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupDesc' in table 'Acvw_AcPromotionPlanAdhStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockColorDesc is independent of AcStockColorID in this code. Changing the ID leaves
        ''' this text as it was, so keep the two consistent at the call site if that is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockColorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorDesc' in table 'Acvw_AcPromotionPlanAdhStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Writing here can raise ColumnChanging, so a table handler may reject or alter
                ' the value before it is stored.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockColorDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockSizeDesc pairs by name only with AcStockSizeID. No code here ties them together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'Acvw_AcPromotionPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three group description accessors mirror the three group ID accessors one for one.
        ''' They use the same String cast and the same exception text pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'Acvw_AcPromotionPlanAdhStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' A change made through this setter is undone by the row's RejectChanges, which
                ' restores the value that was last accepted.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second group description accessor. Its behaviour is identical to the first apart from
        ''' the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'Acvw_AcPromotionPlanAdhStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third group description accessor. It has the same DBNull rule as the rest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'Acvw_AcPromotionPlanAdhStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockArticleNo is held as a String, so "007" and "7" are different values. A DataView
        ''' sort on this column orders the text, putting "10" before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Try 
                    ' No numeric parsing happens, so leading zeros and letters pass through
                    ' unchanged.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockArticleNo' in table 'Acvw_AcPromotionPlanAdhStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockArticleNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCost uses Decimal, which keeps exact base-ten amounts. For example, 0.1D + 0.2D is
        ''' exactly 0.3D, where Double would not be.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCost() As Decimal
            Get
                Try 
                    ' A DBNull cost fails the cast and throws. It is never read as 0, so a missing
                    ' cost cannot quietly enter totals as zero.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCost' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The setter's parameter is already Decimal, so any conversion from Double,
                ' Integer or text happens in the caller before this line runs.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SupplierPrice is held as a String, so arithmetic needs the caller to parse it. For
        ''' example, Decimal.Parse("12.50") gives 12.5 under a culture whose decimal separator is a
        ''' dot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierPrice() As String
            Get
                Try 
                    ' Returns the stored text as is, so two prices such as "12.5" and "12.50"
                    ' compare as different strings.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SupplierPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierPrice' in table 'Acvw_AcPromotionPlanAdhStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SupplierPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SupplierRemark is free text read as a String, with the same DBNull exception rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SupplierRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierRemark' in table 'Acvw_AcPromotionPlanAdhStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SupplierRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsEnableLimitedQty is a String, not a Boolean. Code that tests it must compare text, and
        ''' this accessor does not fix which flag values are valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableLimitedQty() As String
            Get
                Try 
                    ' No conversion to Boolean happens here. CBool on the result would succeed
                    ' only for text such as "True" or a numeric string, and would throw for
                    ' anything else.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.IsEnableLimitedQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableLimitedQty' in table 'Acvw_AcPromotionPlanAdhStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.IsEnableLimitedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LimitedQtyForMemberOnly is another text flag. Callers decide what values mean on and
        ''' off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForMemberOnly() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.LimitedQtyForMemberOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForMemberOnly' in table 'Acvw_AcPromotionPlanAdhSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.LimitedQtyForMemberOnlyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LimitedQtyForPromotionPeriodOnly has the longest column name here. Its exception message
        ''' is split mid-name across two literals but still joins into the full name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForPromotionPeriodOnly() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.LimitedQtyForPromotionPeriodOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForPromotionPeriodOnly' in table 'Acvw_AcPromotionP"& _ 
                            "lanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.LimitedQtyForPromotionPeriodOnlyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LimitedQty is an Integer, so it ranges from -2,147,483,648 to 2,147,483,647. A null cell
        ''' raises StrongTypingException rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQty() As Integer
            Get
                Try 
                    ' CType unboxes the cell. For example, a stored 25 returns 25, and a DBNull
                    ' cell fails the cast and is rewrapped below.
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.LimitedQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQty' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' A value that breaks a table constraint or column rule is rejected by the
                ' DataTable here or at EndEdit, and the previous value stays.
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.LimitedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reports True for a DBNull cell. An empty string is a value, so a CreateBy
        ''' cell holding "" returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Writing it marks the cell as a
        ''' database null, so an adapter update that writes this column sends NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Inside BeginEdit, IsNull checks the proposed value. So SetCreateDateNull followed by
        ''' IsCreateDateNull returns True before EndEdit is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' If the column disallows nulls, the DataTable raises NoNullAllowedException, immediately
        ''' outside an edit or at EndEdit inside one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null check here, this casts nothing and so never throws
        ''' StrongTypingException. It is the test to run before reading a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Clearing EditBy raises the same column change events as any other assignment, so
            ' handlers see DBNull as the proposed value.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Example: a row loaded with an EditDate value returns False. After SetEditDateNull it
            ' returns True, and after RejectChanges it returns False again.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' On a deleted row this assignment throws DeletedRowInaccessibleException, the same as
            ' any other write through the indexer.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmByNull() As Boolean
            ' Checks BatchConfirmBy for DBNull, with the same null rule as the CreateBy and EditBy
            ' checks.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmByNull()
            ' Clearing this cell leaves BatchConfirmDate untouched. Each Set...Null clears exactly
            ' one column, so clear both if both must be empty.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmDateNull() As Boolean
            ' Returns True for a BatchConfirmDate cell that was never set, if the column's
            ' DefaultValue is DBNull.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmDateNull()
            ' Writes DBNull to BatchConfirmDate, and an Unchanged attached row becomes Modified.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelByNull() As Boolean
            ' Checks BatchCancelBy for DBNull, with the same null rule as the BatchConfirm checks.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelByNull()
            ' Clearing BatchCancelBy leaves BatchConfirmBy and its date as they are. No other
            ' column changes as a side effect.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelDateNull() As Boolean
            ' Reads the proposed version during an edit and the current version otherwise.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelDateNull()
            ' AcceptChanges after this makes DBNull the original value, so a later RejectChanges
            ' no longer restores the old date.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchBatchCreateByNull() As Boolean
            ' Checks SchBatchCreateBy for DBNull, with the same rule as the CreateBy check.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchBatchCreateByNull()
            ' Clears SchBatchCreateBy only. CreateBy keeps its value.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchBatchCreateDateNull() As Boolean
            ' An empty-looking date cell that actually holds a DateTime value, even
            ' DateTime.MinValue, counts as not null here.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchBatchCreateDateNull()
            ' Clears SchBatchCreateDate, with the same NoNullAllowedException rule as the other
            ' Set...Null routines.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchBatchEditByNull() As Boolean
            ' Checks SchBatchEditBy for DBNull without any cast.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchBatchEditByNull()
            ' Writes DBNull to SchBatchEditBy and raises column change events for that one column.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchBatchEditDateNull() As Boolean
            ' Checks SchBatchEditDate for DBNull. It returns True only for DBNull, never for a
            ' default date.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchBatchEditDateNull()
            ' Clears SchBatchEditDate. An attached Unchanged row becomes Modified once this write
            ' completes outside an edit.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            ' Checks SchConfirmBy for DBNull, with the same rules as every other Is...Null
            ' function in this row class.
            Return Me.IsNull(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            ' Clears SchConfirmBy, and a deleted row throws here as with any other indexer write.
            Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionMemberGroupPlanSchStockExRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode lets the debugger step over these accessors when Just My Code is on.
        ''' A StrongTypingException thrown here therefore shows up at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                ' Only InvalidCastException is converted here. Other failures from the DataRow
                ' indexer pass through to the caller unchanged, such as
                ' DeletedRowInaccessibleException when the row has been deleted.
                Try 
                    ' Casting DBNull.Value to Date raises InvalidCastException, and that is the
                    ' path into the Catch. Date is a value type, so this getter never returns
                    ' Nothing. An empty column always ends in an exception.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals that the & joins back into one
                    ' table name. For example, "...'Acvw_AcPromotionMemberGroupPl" &
                    ' "anSchStockEx'..." yields 'Acvw_AcPromotionMemberGroupPlanSchStockEx'. A
                    ' rename must change both halves together, or the message names a table that
                    ' does not exist.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoStartDate' in table 'Acvw_AcPromotionMemberGroupPl"& _ 
                            "anSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a Date property gives Date.MinValue (01/01/0001 00:00:00).
                ' That value is then stored as a real date, not as DBNull. The assignment also
                ' raises the table's ColumnChanging and ColumnChanged events, and an Unchanged row
                ' becomes Modified.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Date. This class does not check it against SchPromoStartDate, so
        ''' an end earlier than the start is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEndDate' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is a String, not a Boolean, so any test against it is a string comparison. The
        ''' getter returns the stored text exactly as held, without trimming or changing case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Try 
                    ' In Visual Basic, converting DBNull.Value to String throws
                    ' InvalidCastException rather than returning an empty string. So String
                    ' columns reach the same Catch as Date columns, and callers cannot treat an
                    ' empty column as "".
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoIsAllDayEventColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoIsAllDayEvent' in table 'Acvw_AcPromotionMemberGroup"& _ 
                            "PlanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchIsConfirmedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchIsConfirmed' in table 'Acvw_AcPromotionMemberGroupPlanSchS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' The confirmation flag, SchConfirmBy and SchConfirmDate are three independent
                ' columns. Setting one does not update or clear the others.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'Acvw_AcPromotionMemberGroupPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    ' Where this column may be empty, test the row with IsNull on
                    ' SchConfirmDateColumn before reading. Otherwise every empty row costs a
                    ' thrown and caught exception.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException is passed as the inner exception, so the original
                    ' conversion message stays available through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'Acvw_AcPromotionMemberGroupPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchIsCanceledColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchIsCanceled' in table 'Acvw_AcPromotionMemberGroupPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'Acvw_AcPromotionMemberGroupPlanSchStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    ' The same rule applies as for SchConfirmDate: an empty cancel date throws on
                    ' read. Check IsNull on SchCancelDateColumn first when scanning many rows.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'Acvw_AcPromotionMemberGroupPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a cancel date here changes only this column. SchIsCanceled and
                ' SchCancelBy are separate columns and keep their own values.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoCreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoCreateBy' in table 'Acvw_AcPromotionMemberGroupPlanS"& _ 
                            "chStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoCreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoCreateDate' in table 'Acvw_AcPromotionMemberGroupPla"& _ 
                            "nSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored exactly as passed, including its Kind. No clock reading or
                ' time-zone conversion is applied, so the caller supplies the create time.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEditBy' in table 'Acvw_AcPromotionMemberGroupPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEditDate' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with the create date, no timestamp is generated here. Editing other columns
                ' through this row does not change SchPromoEditDate.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchPromoEditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchMemGrpID() As String
            Get
                Try 
                    ' The ID is handled as text. Leading zeros and letter case are kept as stored,
                    ' so "007" and "7" are different values to any comparison.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchMemGrpIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPromotionMemberGroupPlanSchMemGrpID' in table 'Acvw_AcPromot"& _ 
                            "ionMemberGroupPlanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchMemGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusGroupID() As String
            Get
                Try 
                    ' AcCusGroupID is a separate column from
                    ' AcPromotionMemberGroupPlanSchMemGrpID. Setting one does not copy the value
                    ' into the other.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcCusGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusGroupID' in table 'Acvw_AcPromotionMemberGroupPlanSchStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcCusGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemCreateBy() As String
            Get
                Try 
                    ' The Mem audit columns are separate from the SchPromo audit columns. Writing
                    ' one set leaves the other unchanged.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemCreateBy' in table 'Acvw_AcPromotionMemberGroupPlanSchStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemCreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemCreateDate' in table 'Acvw_AcPromotionMemberGroupPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemEditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemEditBy' in table 'Acvw_AcPromotionMemberGroupPlanSchStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemEditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemEditDate' in table 'Acvw_AcPromotionMemberGroupPlanSchStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemEditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusGroupDesc() As String
            Get
                Try 
                    ' The description is held in its own column. Changing AcCusGroupID here does
                    ' not refresh AcCusGroupDesc, so the two can disagree after an edit.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcCusGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusGroupDesc' in table 'Acvw_AcPromotionMemberGroupPlanSchS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcCusGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Try 
                    ' Reading any column of this row returns only this row's value. Several rows
                    ' may carry the same AcStockID, and this class does not enforce uniqueness.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'Acvw_AcPromotionMemberGroupPlanSchStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    ' The unit ID and StockUOMRate are separate columns. Changing AcStockUOMID
                    ' here does not recompute the rate.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'Acvw_AcPromotionMemberGroupPlanSchStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    ' StockDescription1 and StockDescription2 are independent. An empty second
                    ' description still throws on read instead of falling back to the first.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'Acvw_AcPromotionMemberGroupPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'Acvw_AcPromotionMemberGroupPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Try 
                    ' CType uses Visual Basic conversion rules. A numeric value of another type in
                    ' the column is converted to Decimal, and DBNull throws. Decimal keeps
                    ' base-ten values exact: 0.1 is returned as 0.1, with no binary rounding.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StockUOMRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'Acvw_AcPromotionMemberGroupPlanSchStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is stored without rounding or scale checks in this class, and its
                ' scale is kept: 1.50 stays 1.50 rather than 1.5.
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StockUOMRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockBrandIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'Acvw_AcPromotionMemberGroupPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'Acvw_AcPromotionMemberGroupPlanSchS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'Acvw_AcPromotionMemberGroupPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockSizeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeID' in table 'Acvw_AcPromotionMemberGroupPlanSchStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try 
                    ' The same DBNull rule applies to this user-defined group ID. Test IsNull on
                    ' AcStockUDGroup1IDColumn first when the column may be empty.
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockUDGroup1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

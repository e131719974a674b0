' Exposes one row of the Acvw_AcPromotionRangeDiscPlanSchStockEx table of the
' ims20740AcPromotionRangeDiscPlanDM DataSet as typed properties. Every getter reads the DataRow
' indexer with a DataColumn object from the tableAcvw_AcPromotionRangeDiscPlanSchStockEx field and
' converts the boxed value with CType. Every setter writes back through the same indexer, so
' normal DataRow change tracking and column events apply. Getters for columns whose names end in
' By or Date, apart from SchPromoStartDate and SchPromoEndDate, catch InvalidCastException, which
' a DBNull value produces, and rethrow it as StrongTypingException naming the column. The other
' getters let the conversion exception reach the caller unchanged.
Option Strict Off
Option Explicit On

Partial Public Class ims20740AcPromotionRangeDiscPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionRangeDiscPlanSchStockExRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' On a row whose EditBy is DBNull, reading this raises StrongTypingException instead of
        ''' returning Nothing. A caller that must tolerate a missing value should test the row with
        ''' DataRow.IsNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                ' Only InvalidCastException is caught. Any other exception thrown by the indexer
                ' or the conversion passes through untouched.
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception becomes the InnerException, so its message and stack
                    ' trace stay available to whoever handles the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_AcPromotionRangeDiscPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events and records the change in the row's state, so table-level
                ' handlers see edits made here.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this getter cannot return a missing date. A DBNull in EditDate
        ''' surfaces as StrongTypingException, not as a default such as Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_AcPromotionRangeDiscPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter accepts only a Date, so this property cannot put EditDate back to
                ' DBNull. That needs the row's indexer.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp has no Try wrapper. A DBNull here escapes as a plain InvalidCastException, so a
        ''' handler that catches only StrongTypingException will miss it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' CType on an Object becomes a runtime conversion. A boxed Long 7 comes back as 7,
                ' and a boxed Decimal 2.5 comes back as 2, because integer conversion rounds
                ' halves to the even neighbour.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no DBNull guard. Reading it on a row where the ID is DBNull raises
        ''' InvalidCastException straight from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMID() As String
            Get
                ' For a String target the runtime conversion also accepts other primitive values,
                ' so a boxed Integer 1024 would come back as the text 1024 instead of failing.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                ' The string is stored as given, with no trimming or format check. If the table
                ' gives the column a MaxLength, a longer value is rejected by the indexer with an
                ' ArgumentException.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The indexer with only a column returns the row's default version, which during BeginEdit
        ''' is the proposed value, not the value last accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is exposed as a String, not a Boolean. The getter does no interpretation, so
        ''' callers compare the text themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapping the cast means that when this column is DBNull, the other properties of the
        ''' same row still read normally. Only touching this property fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message holds the column and table names as literal text, so a log entry
                    ' shows which property failed even though the logic matches every other
                    ' wrapped getter.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_AcPromotionRangeDiscPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchConfirmByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Runtime conversion to Date also parses a stored String using the current culture, so the
        ''' same text can give different dates on machines with different regional settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_AcPromotionRangeDiscPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value here replaces any DBNull in the column, after which the getter
                ' above stops throwing for this row.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like BatchIsConfirmed, this is plain text with no guard. Neither getter checks the
        ''' other, so the row returns whatever both columns hold, even if the combination is
        ''' contradictory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this property links it to BatchIsCanceled. Setting one leaves the other
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_AcPromotionRangeDiscPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment takes effect immediately, or as a proposed value if the row is
                ' inside BeginEdit. There is no separate validation step in this property.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchCancelByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull here produces StrongTypingException, the same as BatchConfirmDate, so both
        ''' cancel columns need the same IsNull check before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    ' A stored DateTime comes back with its time of day intact. The cast does not
                    ' truncate it to the date.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_AcPromotionRangeDiscPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateBy() As String
            Get
                ' This is the same guard pattern as EditBy, with only the column object and
                ' message text changed. Any change to how DBNull is reported has to be repeated in
                ' each wrapped getter of this class.
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateBy' in table 'Acvw_AcPromotionRangeDiscPla"& _ 
                            "nSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a String, so assigning Nothing passes Nothing to the indexer.
                ' This property does not turn it into DBNull itself.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateDate() As Date
            Get
                Try 
                    ' When the column holds DBNull, the cast throws before anything is returned.
                    ' No partial or default Date escapes the getter.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateDate' in table 'Acvw_AcPromotionRangeDiscPla"& _ 
                            "nSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' This is a direct write through the indexer. It does not update SchBatchCreateBy
                ' or any other audit column alongside it.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditBy() As String
            Get
                Try 
                    ' Reading this on a row with no edit recorded in this column raises
                    ' StrongTypingException, so code listing edit information should check IsNull
                    ' first.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditBy' in table 'Acvw_AcPromotionRangeDiscPlanS"& _ 
                            "chStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditDate() As Date
            Get
                Try 
                    ' Only InvalidCastException is translated. A boxed value that converts without
                    ' error is returned even if it is not a real DateTime, for example parsed
                    ' text.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditDate' in table 'Acvw_AcPromotionRangeDiscPlanS"& _ 
                            "chStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchBatchEditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This description has no DBNull guard. A DBNull causes InvalidCastException, not
        ''' StrongTypingException, unlike the audit text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although the name ends in Date, this getter has no Try. A DBNull start date throws
        ''' InvalidCastException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here compares this value with SchPromoStartDate. An end earlier than the start
        ''' is accepted and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored and returned as text with no interpretation. SchPromoStartDate and
        ''' SchPromoEndDate come back unchanged whatever this holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                ' This is a plain text read. DBNull raises InvalidCastException from the cast
                ' because this getter has no wrapper.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is independent of SchIsConfirmed. Either one can be DBNull or set while the
        ''' other is not, and each reports its own state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'Acvw_AcPromotionRangeDiscPlanSch"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    ' A DBNull produces StrongTypingException with the column name, so a failure
                    ' here can be told apart from one on BatchConfirmDate.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'Acvw_AcPromotionRangeDiscPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                ' This is the same unguarded text read as SchIsConfirmed. The row does not relate
                ' the two columns to each other.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    ' The Catch rethrows a new exception, so the stack trace at the caller starts
                    ' in this getter, with the original kept as InnerException.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'Acvw_AcPromotionRangeDiscPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    ' Date conversion happens at read time on every call. Nothing is cached, so a
                    ' later change to the column is seen on the next read.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'Acvw_AcPromotionRangeDiscPlanSch"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoCreateBy() As String
            Get
                Try 
                    ' This follows the guarded pattern. A DBNull raises StrongTypingException,
                    ' while any stored text converts to String.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoCreateBy' in table 'Acvw_AcPromotionRangeDiscPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoCreateDate() As Date
            Get
                Try 
                    ' Reading this inside a row edit returns the proposed value if one was set,
                    ' because the indexer uses the default row version.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoCreateDate' in table 'Acvw_AcPromotionRangeDiscP"& _ 
                            "lanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEditBy() As String
            Get
                Try 
                    ' The wrapper is the only difference from an unguarded getter. If it were
                    ' removed, callers would get InvalidCastException instead of
                    ' StrongTypingException.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEditBy' in table 'Acvw_AcPromotionRangeDiscPlanS"& _ 
                            "chStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEditDate() As Date
            Get
                Try 
                    ' The Date result is taken from the value converted at the moment of the call.
                    ' Assigning to the returned value does not write back to the row.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEditDate' in table 'Acvw_AcPromotionRangeDiscPlan"& _ 
                            "SchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.SchPromoEditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionRangeDiscPlanSchRangeID() As String
            Get
                ' This ID has no guard. A DBNull raises InvalidCastException directly, as with
                ' AcPromotionRangeDiscPlanSchPromoMID.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchRangeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.AcPromotionRangeDiscPlanSchRangeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RangeEffectiveFrom() As Decimal
            Get
                ' Runtime conversion to Decimal goes through Convert, so a boxed Double 0.1 would
                ' come back as Decimal 0.1. A DBNull raises InvalidCastException because there is
                ' no wrapper.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeEffectiveFromColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeEffectiveFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RangeInvalidWhen() As Decimal
            Get
                ' No check ties this to RangeEffectiveFrom. With 100 and 50 stored, the two
                ' getters return 100 and 50 unchanged.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeInvalidWhenColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeInvalidWhenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RangeDiscountType() As String
            Get
                ' The discount type is returned as raw text. The getter does not use it to
                ' interpret RangeDiscountValue.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RangeDiscountValue() As Decimal
            Get
                ' The value is returned exactly as stored, whatever RangeDiscountType holds. No
                ' percentage or amount scaling happens in this getter.
                Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeDiscountValueColumn),Decimal)
            End Get
            Set
                ' The setter applies no rounding to a scale. If the column's type is Decimal,
                ' 12.345 stays 12.345 in the row.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RangeDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RngCreateBy() As String
            Get
                Try 
                    ' This is a guarded text read. A DBNull raises StrongTypingException whose
                    ' InnerException is the cast failure.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RngCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RngCreateBy' in table 'Acvw_AcPromotionRangeDiscPlanSchSt"& _ 
                            "ockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RngCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RngCreateDate() As Date
            Get
                Try 
                    ' Like the other guarded Date getters, this property cannot report a missing
                    ' value by returning. A DBNull always reaches the caller as an exception.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RngCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RngCreateDate' in table 'Acvw_AcPromotionRangeDiscPlanSch"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RngCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RngEditBy() As String
            Get
                Try 
                    ' The guard covers only this getter. The setter below writes any String,
                    ' including Nothing, straight to the indexer.
                    Return CType(Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RngEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RngEditBy' in table 'Acvw_AcPromotionRangeDiscPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                ' This is the same direct indexer write as the other setters. Change events fire
                ' for this column only, and other Rng audit columns are left as they were.
                Me(Me.tableAcvw_AcPromotionRangeDiscPlanSchStockEx.RngEditByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

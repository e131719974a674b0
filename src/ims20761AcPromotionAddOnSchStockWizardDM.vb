' Gives typed, column-by-column access to the rows of a DataSet that holds scheduled add-on
' promotion records, through three row classes: AcPromotionAddOnPlanSchPromoDayRow,
' AcPromotionAddOnPlanSchPromoMRow and AcPromotionAddOnPlanSchPromoMBatchRow. Each row class keeps
' a reference to its owning typed table, set once in its constructor by casting the row's Table.
' Every property reads or writes the row through that table's column objects by way of the DataRow
' indexer. Some getters catch the InvalidCastException raised when the stored value is DBNull and
' rethrow it as a StrongTypingException. The matching IsXxxNull and SetXxxNull methods let callers
' test for DBNull, or store it, before a getter is called.
Partial Public Class ims20761AcPromotionAddOnSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionAddOnPlanSchPromoDayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this member, so a breakpoint placed in
        ''' caller code will not stop inside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Stores Convert.DBNull, which is DBNull.Value, rather than Nothing, so that IsNull on
            ' this column reports True afterwards. This marks the audit date as absent instead of
            ' holding a default date, and when the change is saved it is written as a database
            ' NULL.
            Me(Me.tableAcPromotionAddOnPlanSchPromoDay.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Callers should check this before reading the EditBy value. Reading a column that holds
        ''' DBNull through a typed getter fails at the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' DataRow.IsNull gives True only when the stored value is DBNull. An empty string
            ' stored in EditBy is not null by this test.
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoDay.EditByColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsEditByNull returns True until a real value is assigned to the column
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoDay.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this as the guard before reading EditDate. For example, on a row whose EditDate was
        ''' never filled, this returns True, and a date read without the guard would raise an
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoDay.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the last-edit date by storing DBNull. Like the other Set...Null methods, it goes
        ''' through the row indexer, so the usual column-changing events and row-state tracking
        ''' apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoDay.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionAddOnPlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, cached so that each property can reach its column
        ''' object without casting Me.Table on every access. It is assigned only in the constructor.
        ''' </summary>
        Private tableAcPromotionAddOnPlanSchPromoM As AcPromotionAddOnPlanSchPromoMDataTable
        
        ''' <summary>
        ''' Friend access keeps callers outside the assembly from building rows directly; rows are
        ''' meant to come from the table, which supplies the DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to its table.
            ' Me.Table is only valid after that.
            MyBase.New(rb)
            ' The cast assumes the row belongs to an AcPromotionAddOnPlanSchPromoMDataTable. If it
            ' belonged to any other table, this line would throw an InvalidCastException and no
            ' row would be created.
            Me.tableAcPromotionAddOnPlanSchPromoM = CType(Me.Table,AcPromotionAddOnPlanSchPromoMDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try/Catch around it. If the column ever held DBNull, the caller would
        ''' see a plain InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanSchPromoMID() As String
            Get
                ' Reads by column object rather than by name or index. The lookup therefore keeps
                ' working if the columns are reordered, as long as the table's column property
                ' still points at the right column.
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.AcPromotionAddOnPlanSchPromoMIDColumn),String)
            End Get
            Set
                ' The DataRow indexer checks that the value fits the column's data type. A value
                ' it cannot convert raises an exception and leaves the column's old value in
                ' place.
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.AcPromotionAddOnPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.AcPromotionAddOnPlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.AcPromotionAddOnPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.AcPromotionAddOnPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.AcPromotionAddOnPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The start and end dates are stored separately, and nothing in this row compares them. A
        ''' row may hold an end date earlier than its start date unless the table or the caller
        ''' checks for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                ' CType on a boxed Date unboxes it. If the cell held DBNull, this cast throws an
                ' InvalidCastException directly, because there is no IsSchPromoStartDateNull
                ' helper and no wrapping for this column.
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The discount type is kept as free text. This row applies no rule about which values are
        ''' allowed, so any checking belongs to the code that fills it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountType() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoDiscountTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The discount amount is read as a Decimal, which gives exact base-10 arithmetic; for
        ''' example, 0.1 + 0.2 gives exactly 0.3 with no binary rounding error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountValue() As Decimal
            Get
                ' A DBNull here, or a value that cannot be converted to Decimal, surfaces as an
                ' InvalidCastException from this cast.
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoDiscountValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The all-day flag is a String rather than a Boolean, so callers must compare it against
        ''' whatever text convention the stored data uses. No conversion to a Boolean happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountRoundingMethod() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoDiscountRoundingMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchPromoDiscountRoundingMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the first of the audit columns. They differ from the columns above because each
        ''' has a null check and a null setter, and its getter wraps the failed cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' The Try exists only to turn the cast failure on a DBNull cell into a clearer
                ' exception. Any other failure, such as reading a deleted row, passes through
                ' unchanged.
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException keeps the original InvalidCastException as its inner
                    ' exception, so the first cause can still be inspected. The message names both
                    ' the column and the table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionAddOnPlanSchPromoM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if a new row is saved without a creation date, IsCreateDateNull returns
        ''' True, and reading this property raises a StrongTypingException instead of returning a
        ''' default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' A Date is a value type and cannot hold Nothing. That is why a DBNull cell
                    ' has to fail here rather than map to some empty value.
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionAddOnPlanSchPromoM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionAddOnPlanSchPromoM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionAddOnPlanSchPromoM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp has no null helper and no wrapping. Its getter therefore expects every row to
        ''' carry an Integer value, and a DBNull cell raises a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' CType here converts the boxed cell value to Integer. A value outside the Integer
                ' range would fail in this conversion.
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The confirmed flag is read without a null guard. The confirm date and confirm user
        ''' further down are the fields that can be DBNull, and they have their own helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The confirm date is one of the columns with a null helper. Test it with
        ''' IsSchConfirmDateNull before reading, because on an unconfirmed row this column may hold
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    ' A DBNull cell makes the cast to Date throw, and the Catch below turns that
                    ' into a StrongTypingException that names SchConfirmDate.
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message text is split across two string literals joined with &. The join
                    ' has no effect on the text, so the full message reads as one sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'AcPromotionAddOnPlanSchPromoM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'AcPromotionAddOnPlanSchPromoM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like SchIsConfirmed, the canceled flag is a plain String with no null guard. The related
        ''' date and user columns are the ones that may be left as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchIsCanceledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To clear a cancellation date, call SetSchCancelDateNull rather than assigning a
        ''' placeholder date. That way IsSchCancelDateNull reports the absence correctly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'AcPromotionAddOnPlanSchPromoM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The canceling user may be DBNull on rows that were never canceled. Reading it without
        ''' first calling IsSchCancelByNull then raises a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'AcPromotionAddOnPlanSchPromoM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers branch before calling the CreateBy getter. For example, a row added in
        ''' memory without a creator returns True here, and the caller can then skip the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' Reads through the same cached table column as the property, so the check and the
            ' later read always refer to the same cell.
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull is the only way this class offers to empty a nullable column. Assigning
        ''' an empty string through CreateBy leaves a non-null value behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' The write goes through the row indexer. On a row under edit it changes the proposed
            ' version, and on an unchanged attached row it moves the row state to Modified.
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this with the SchConfirmDate getter. When it returns True, the getter would throw,
        ''' so read the date only when this is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmDateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the confirm date does not change SchIsConfirmed. The flag and the date are
        ''' separate columns, and a caller that clears one must update the other itself if both
        ''' should agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmDateNull()
            ' Stores DBNull.Value so that the column holds no date at all, rather than a default
            ' date value.
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this with the SchCancelDate getter. It returns True for a row that has no
        ''' cancellation date stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelDateNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this with the SchCancelBy getter. It returns True when no canceling user is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelByNull()
            Me(Me.tableAcPromotionAddOnPlanSchPromoM.SchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionAddOnPlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction pattern as the other row class. The DataRowBuilder comes from the
        ''' owning table, and the typed table reference is taken right after the base constructor
        ''' has attached the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts Me.Table to AcPromotionAddOnPlanSchPromoMBatchDataTable. A row attached to any
            ' other table type throws here.
            Me.tableAcPromotionAddOnPlanSchPromoMBatch = CType(Me.Table,AcPromotionAddOnPlanSchPromoMBatchDataTable)
        End Sub
        
        ''' <summary>
        ''' The batch ID, the reference number and the description are read with no null wrapping. A
        ''' DBNull in any of them raises a bare InvalidCastException from the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here enforces that the reference number is unique across batch rows. Any such
        ''' rule depends on the table's constraints or on the code that fills it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds an AcPromotionAddOnPlanSchPromoMID value like the one on
        ''' AcPromotionAddOnPlanSchPromoMRow. This class does not check that the ID matches an
        ''' existing row there; it stores the string as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionAddOnPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.AcPromotionAddOnPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This batch row's audit getters follow the pattern of the other row classes. A DBNull
        ''' cell makes the getter throw a StrongTypingException with the cast failure as its inner
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the table AcPromotionAddOnPlanSchPromoMBatch, which lets a
                    ' caller tell this failure apart from the identically named column on the
                    ' other row type.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionAddOnPlanSchPromoMBatch' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionAddOnPlanSchPromoMBatch' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionAddOnPlanSchPromoMBatch' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionAddOnPlanSchPromoMBatch' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is read as a plain Integer with no null wrapping, the same as on
        ''' AcPromotionAddOnPlanSchPromoMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.StampColumn),Integer)
            End Get
            Set
                ' Assigning an Integer through the indexer changes only this cell. Nothing in this
                ' row increments Stamp or compares it with another value, so that is up to the
                ' code that saves the row.
                Me(Me.tableAcPromotionAddOnPlanSchPromoMBatch.StampColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

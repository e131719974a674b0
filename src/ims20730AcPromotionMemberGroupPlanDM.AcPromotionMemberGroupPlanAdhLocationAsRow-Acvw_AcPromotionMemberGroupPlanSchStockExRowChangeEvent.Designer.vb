Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionMemberGroupPlanAdhLocationAsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast only succeeds when the row was built by an
            ' AcPromotionMemberGroupPlanAdhLocationAsDataTable. A row built by any other table
            ' fails here with InvalidCastException. Every accessor below reads its column through
            ' this cached table.
            Me.tableAcPromotionMemberGroupPlanAdhLocationAs = CType(Me.Table, AcPromotionMemberGroupPlanAdhLocationAsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPromotionMemberGroupPlanAdhLocationAsID() As String
            Get
                ' There is no Try block here, unlike the audit columns. A DBNull in this column
                ' reaches the caller as a plain InvalidCastException, and there is no IsNull
                ' helper for it.
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcPromotionMemberGroupPlanAdhLocationAsIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcPromotionMemberGroupPlanAdhLocationAsIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPromotionMemberGroupPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcPromotionMemberGroupPlanIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcPromotionMemberGroupPlanIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcCompanyIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcCompanyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcLocationIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcLocationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsPlanActive() As String
            Get
                ' IsPlanActive is typed as String, not Boolean. Comparisons must match the stored
                ' text exactly.
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.IsPlanActiveColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.IsPlanActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    ' A DBNull in this column makes the cast throw InvalidCastException. The catch
                    ' below rethrows it as StrongTypingException, with the original kept as the
                    ' inner exception. Call IsCreateByNull first to avoid the exception.
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionMemberGroupPlanAdhLocationAs' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    ' Date is a value type and cannot hold Nothing. A DBNull here can only surface
                    ' as the StrongTypingException below, so callers must test IsCreateDateNull
                    ' before reading.
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionMemberGroupPlanAdhLocationAs' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' To clear CreateDate, call SetCreateDateNull. This setter always writes a
                ' concrete Date.
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    ' The same DBNull-to-StrongTypingException conversion as CreateBy. Check
                    ' IsEditByNull first.
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionMemberGroupPlanAdhLocationAs' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    ' Same rule as CreateDate: check IsEditDateNull first. A row that has never
                    ' been edited may hold DBNull here.
                    Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionMemberGroupPlanAdhLocationAs' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' This setter cannot clear the column, because a Date argument is never null. Use
                ' SetEditDateNull to store DBNull.
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                ' Integer column with no null guard. A DBNull raises InvalidCastException, and a
                ' null cannot be written through this property.
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcLocationDesc() As String
            Get
                ' AcLocationDesc has no null guard or IsNull helper, so a DBNull here also ends in
                ' InvalidCastException.
                Return CType(Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcLocationDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.AcLocationDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            ' Returns True when the column holds DBNull. This is the only way to test CreateBy
            ' without risking the StrongTypingException in its getter.
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            ' Stores DBNull directly. This goes through the row indexer, so the row's state and
            ' the table's change events behave as for any other write.
            Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            ' Read guard for CreateDate. Its getter throws when this returns True.
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate. This is the only path to DBNull for this column, because the
            ' property setter takes a Date.
            Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            ' Read guard for EditBy. Its getter throws when this returns True.
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            ' Clears EditBy by writing DBNull.
            Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            ' Read guard for EditDate. Its getter throws when this returns True.
            Return Me.IsNull(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            ' Clears EditDate. The EditDate setter cannot express an empty value.
            Me(Me.tableAcPromotionMemberGroupPlanAdhLocationAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcPromotionMemberGroupPlanRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds the row reference passed to the constructor. A handler that reads it later sees
        ''' the row's current values, not a snapshot.
        ''' </summary>
        Private eventRow As AcPromotionMemberGroupPlanRow

        ''' <summary>
        ''' Tells handlers which change happened, such as Add, Change or Delete, so one handler can
        ''' serve every action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The row and action are stored as given, with no null check. A Nothing row reaches
            ' handlers unchanged.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanRow
            Get
                ' Read-only, with no setter. Handlers can change the row's columns but cannot swap
                ' in another row.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only action value, fixed when the event object is created.
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcPromotionMemberGroupPlanLocationAsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcPromotionMemberGroupPlanLocationAsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanLocationAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The stored reference is the same row instance, so changes a handler makes to it
            ' change the table's row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanLocationAsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcPromotionMemberGroupPlanAdhLocationAsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcPromotionMemberGroupPlanAdhLocationAsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcPromotionMemberGroupPlanAdhLocationAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' Stored without validation. Handlers must allow for whatever row and action the
            ' raiser passed.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcPromotionMemberGroupPlanAdhLocationAsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class Acvw_AcPromotionMemberGroupPlanAdhStockExRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Acvw_AcPromotionMemberGroupPlanAdhStockExRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As Acvw_AcPromotionMemberGroupPlanAdhStockExRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The stored reference is the live row, not a copy taken at event time.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As Acvw_AcPromotionMemberGroupPlanAdhStockExRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class Acvw_AcPromotionMemberGroupPlanSchStockExRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Acvw_AcPromotionMemberGroupPlanSchStockExRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As Acvw_AcPromotionMemberGroupPlanSchStockExRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The stored reference is the live row, not a copy taken at event time.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As Acvw_AcPromotionMemberGroupPlanSchStockExRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for row-change events on AcPromotionMemberGroupPlan. The e argument
    ''' carries the row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionMemberGroupPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionMemberGroupPlanRowChangeEvent)

    ''' <summary>
    ''' Handler signature for row-change events on AcPromotionMemberGroupPlanLocationAs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionMemberGroupPlanLocationAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionMemberGroupPlanLocationAsRowChangeEvent)

    ''' <summary>
    ''' Handler signature for row-change events on AcPromotionMemberGroupPlanAdhLocationAs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionMemberGroupPlanAdhLocationAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionMemberGroupPlanAdhLocationAsRowChangeEvent)

    ''' <summary>
    ''' Handler signature for row-change events on Acvw_AcPromotionMemberGroupPlanAdhStockEx.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_AcPromotionMemberGroupPlanAdhStockExRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_AcPromotionMemberGroupPlanAdhStockExRowChangeEvent)

    ''' <summary>
    ''' Handler signature for row-change events on Acvw_AcPromotionMemberGroupPlanSchStockEx.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_AcPromotionMemberGroupPlanSchStockExRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_AcPromotionMemberGroupPlanSchStockExRowChangeEvent)
End Class

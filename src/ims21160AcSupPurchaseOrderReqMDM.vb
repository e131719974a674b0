' Adds null handling to the header row type and defines the event plumbing for three row types of
' a typed DataSet. Each IsXNull function asks DataRow.IsNull about one column, found through the
' row's tableAcSupPurchaseOrderReqM field. Each matching SetXNull sub writes Convert.DBNull into
' that same column, so every pair works on one column object. The three RowChangeEvent classes
' capture a row and a DataRowAction when they are built and expose both read-only. The three
' delegates give handlers a typed signature that receives a sender and one of those argument
' objects.
Partial Public Class ims21160AcSupPurchaseOrderReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderReqMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this member by default. GeneratedCode
        ''' marks it as produced by the typed DataSet generator. The same two attributes recur on
        ''' every member below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToAttentionNull() As Boolean
            ' DataRow.IsNull returns True only when the stored value is DBNull. An empty string,
            ' zero or False all give False here. It reads the row's default version, so inside
            ' BeginEdit it sees the proposed value.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.ShipToAttentionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToAttentionNull()
            ' Assigning through the DataRow indexer validates the value and raises the table's
            ' ColumnChanging and ColumnChanged events. It throws if this column's AllowDBNull is
            ' False. An Unchanged row that is not inside BeginEdit becomes Modified.
            Me(Me.tableAcSupPurchaseOrderReqM.ShipToAttentionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' CreateBy and the audit columns that follow use the same pattern. A DBNull here means
            ' no value is stored, which IsNull tells apart from any real value.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Clearing the column is an ordinary assignment, so handlers on the table's column
            ' events see it like any other edit, and a later RejectChanges can restore the
            ' original value.
            Me(Me.tableAcSupPurchaseOrderReqM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' The check looks only for DBNull and does no conversion, so it answers without
            ' reading the value as a date.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so a value cleared here is
            ' seen as null by this file's IsNull checks and by any other DBNull comparison.
            Me(Me.tableAcSupPurchaseOrderReqM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Tested separately from CreateBy: either editor field can be null while the other
            ' holds a value.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' If this runs between BeginEdit and EndEdit, DBNull goes into the proposed version,
            ' and CancelEdit brings back the previous value.
            Me(Me.tableAcSupPurchaseOrderReqM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Like IsCreateDateNull, this only tests for DBNull and never converts the stored
            ' value.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears only the edit date. EditBy keeps its value unless SetEditByNull is also
            ' called.
            Me(Me.tableAcSupPurchaseOrderReqM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupPORequestorDescNull() As Boolean
            ' Tests the description column alone. No other column is consulted, so the result does
            ' not depend on the group columns below.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcSupPORequestorDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupPORequestorDescNull()
            ' Writes DBNull into the description column only. Nothing else in the row changes.
            Me(Me.tableAcSupPurchaseOrderReqM.AcSupPORequestorDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupPORequestorGroupIDNull() As Boolean
            ' The group ID and group description are independent columns. A row can hold an ID
            ' with a null description, or the reverse.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcSupPORequestorGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupPORequestorGroupIDNull()
            ' Clearing the group ID leaves AcSupPORequestorGroupDesc as it was, so the two can
            ' drift apart unless both setters are called.
            Me(Me.tableAcSupPurchaseOrderReqM.AcSupPORequestorGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupPORequestorGroupDescNull() As Boolean
            ' Answers for the group description column only, regardless of what
            ' AcSupPORequestorGroupID holds.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcSupPORequestorGroupDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupPORequestorGroupDescNull()
            ' Same indexer path as the other setters, so the column's AllowDBNull setting decides
            ' whether this succeeds or throws.
            Me(Me.tableAcSupPurchaseOrderReqM.AcSupPORequestorGroupDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            ' Tests the location description column for DBNull. An empty string counts as not
            ' null.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            ' Sets only the location description to DBNull. No ID column is touched here.
            Me(Me.tableAcSupPurchaseOrderReqM.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyIDNull() As Boolean
            ' AcCompanyID and AcCompanyName are checked separately. One being null says nothing
            ' about the other.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcCompanyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyIDNull()
            ' Clears the company ID but not AcCompanyName. Call SetAcCompanyNameNull as well to
            ' clear both.
            Me(Me.tableAcSupPurchaseOrderReqM.AcCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            ' Returns True only for DBNull in the company name column.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            ' Same pattern as SetAcCompanyIDNull, applied to the name column.
            Me(Me.tableAcSupPurchaseOrderReqM.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsOutstandingNull() As Boolean
            ' The name doubles the Is prefix: the generator adds Is in front of the column name
            ' IsOutstanding. A DBNull here is a separate state from any stored value, including
            ' False or 0.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.IsOutstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsOutstandingNull()
            ' Puts the IsOutstanding column into that null state, which is distinct from storing a
            ' false value.
            Me(Me.tableAcSupPurchaseOrderReqM.IsOutstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcShippingMethodIDNull() As Boolean
            ' The shipping method ID and description are tested separately, like the company and
            ' group pairs.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcShippingMethodIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcShippingMethodIDNull()
            ' Clears only the shipping method ID. AcShippingMethodDesc keeps its value.
            Me(Me.tableAcSupPurchaseOrderReqM.AcShippingMethodIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcShippingMethodDescNull() As Boolean
            ' Returns True only when the shipping method description holds DBNull.
            Return Me.IsNull(Me.tableAcSupPurchaseOrderReqM.AcShippingMethodDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcShippingMethodDescNull()
            ' Last setter of the row type. Like the others, it writes DBNull through the indexer
            ' and raises the same column events.
            Me(Me.tableAcSupPurchaseOrderReqM.AcShippingMethodDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcSupPurchaseOrderReqDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The detail row this event reports on. It is set only in the constructor and never
        ''' replaced.
        ''' </summary>
        Private eventRow As AcSupPurchaseOrderReqDRow
        
        ''' <summary>
        ''' What happened to the row, as a DataRowAction value such as Add, Change, Delete, Commit
        ''' or Rollback.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcSupPurchaseOrderReqDRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs constructor before the two fields are stored.
            MyBase.New
            ' The row is not checked for Nothing. A null argument is stored as is, and Row then
            ' returns Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcSupPurchaseOrderReqDRow
            Get
                ' Returns the same row reference passed to the constructor, so a handler reads and
                ' changes the live row in its table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action captured at construction. It stays fixed even if the row changes
                ' state later.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcSupPurchaseOrderReqFileRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The file row this event reports on. It is assigned once in the constructor.
        ''' </summary>
        Private eventRow As AcSupPurchaseOrderReqFileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Same shape as the detail-row argument class, typed for AcSupPurchaseOrderReqFileRow so
        ''' handlers need no cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcSupPurchaseOrderReqFileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' No validation is done: the row and action are stored exactly as given.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcSupPurchaseOrderReqFileRow
            Get
                ' Returns the stored reference, so the caller gets the row object itself.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The DataRowAction given at construction. No setter exists, so it cannot change
                ' afterwards.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcSupPurchaseOrderReqMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The header row this event reports on. It is the same row type whose null helpers appear
        ''' above.
        ''' </summary>
        Private eventRow As AcSupPurchaseOrderReqMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcSupPurchaseOrderReqMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action is stored as given. Any DataRowAction value is accepted, including
            ' Nothing.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcSupPurchaseOrderReqMRow
            Get
                ' Returns the header row reference unchanged. Through it, a handler can call the
                ' IsXNull and SetXNull members above.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only access to the stored action, so every handler of one event sees the
                ' same value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event handler delegate
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupPurchaseOrderReqDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupPurchaseOrderReqDRowChangeEvent)
    
    '''<summary>
    '''Row event handler delegate
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupPurchaseOrderReqFileRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupPurchaseOrderReqFileRowChangeEvent)
    
    '''<summary>
    '''Row event handler delegate
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupPurchaseOrderReqMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupPurchaseOrderReqMRowChangeEvent)
    
End Class

Partial Public Class ims25660AcApprovalSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handlers of this signature receive the header row and the action applied to it through the
    ''' event arguments. The sender is whatever object raises the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcApprovalSupGoodsReceiveNoteMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcApprovalSupGoodsReceiveNoteMRowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the header handler, but it carries detail rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcApprovalSupGoodsReceiveNoteDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcApprovalSupGoodsReceiveNoteDRowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the header handler, but it carries attachment rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcApprovalSupGoodsReceiveNoteFileRowChangeEventHandler(ByVal sender As Object, ByVal e As AcApprovalSupGoodsReceiveNoteFileRowChangeEvent)
    
    Partial Public Class AcApprovalSupGoodsReceiveNoteMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each nullable column below has a pair of members. The IsXxxNull test should be called
        ''' before reading a value that may be absent. The SetXxxNull setter clears the value by
        ''' storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportDeclarationNumberNull() As Boolean
            ' DataRow.IsNull reads the row's current version. On a row that has been deleted but
            ' not yet accepted, this throws instead of returning a result, so check RowState first
            ' when handling deletions.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.ImportDeclarationNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportDeclarationNumberNull()
            ' Clearing writes Convert.DBNull rather than Nothing, because a DataRow stores a
            ' missing value as DBNull. The write goes through the row indexer, so ColumnChanging
            ' and RowChanging fire as for any other edit. A column with AllowDBNull set to False
            ' rejects the write with a NoNullAllowedException, and a ReadOnly column throws
            ' ReadOnlyException. Inside BeginEdit the change is held until EndEdit.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.ImportDeclarationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSSTExemptionCertNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.SSTExemptionCertNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSSTExemptionCertNumberNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.SSTExemptionCertNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRequestDocumentDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.RequestDocumentDiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRequestDocumentDiscountTypeNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.RequestDocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentApprovalPerformedDateNull() As Boolean
            ' A date column with no value holds DBNull, not a default DateTime. Use this test to
            ' tell an empty date from a stored one instead of comparing against a default date.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.DocumentApprovalPerformedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentApprovalPerformedDateNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.DocumentApprovalPerformedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentApprovalRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.DocumentApprovalRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentApprovalRemarkNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.DocumentApprovalRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcApprovalFlowIDNull() As Boolean
            ' The approval flow, tier and tier-level IDs each have their own null test. Nothing in
            ' this row keeps them consistent with one another, so test each one before reading it.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcApprovalFlowIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcApprovalFlowIDNull()
            ' Clearing the flow ID leaves the tier and tier-level IDs as they were. Clear those
            ' separately if they must not outlive the flow.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcApprovalFlowIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcApprovalFlowTierIDNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcApprovalFlowTierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcApprovalFlowTierIDNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcApprovalFlowTierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcApprovalFlowTierLevelIDNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcApprovalFlowTierLevelIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcApprovalFlowTierLevelIDNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcApprovalFlowTierLevelIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupGoodsReceiveNoteMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcSupGoodsReceiveNoteMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupGoodsReceiveNoteMIDNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcSupGoodsReceiveNoteMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcTermDescNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcTermDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcTermDescNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcTermDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoApprovalCutOffDayOfWeekNull() As Boolean
            ' The cut-off day of week and the cut-off time ID are tested independently, so a row
            ' can hold one without the other.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalCutOffDayOfWeekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoApprovalCutOffDayOfWeekNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalCutOffDayOfWeekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoApprovalCutOffTimeIDNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalCutOffTimeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoApprovalCutOffTimeIDNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalCutOffTimeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoApprovalDateScheduledNull() As Boolean
            ' The scheduled and performed auto-approval dates are separate columns with separate
            ' null tests. A value in one says nothing about the other.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalDateScheduledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoApprovalDateScheduledNull()
            ' Clearing the scheduled date does not touch the performed date, and clearing the
            ' performed date does not touch the scheduled one.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalDateScheduledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoApprovalDatePerformedNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalDatePerformedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoApprovalDatePerformedNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AutoApprovalDatePerformedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApprovalUserListCurrentNull() As Boolean
            ' A null here means no value is stored. An empty string is a value and passes this
            ' test as not null.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.ApprovalUserListCurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApprovalUserListCurrentNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.ApprovalUserListCurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupGoodsReceiveRecordMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.AcSupGoodsReceiveRecordMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupGoodsReceiveRecordMIDNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.AcSupGoodsReceiveRecordMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGRRAcSupPurchaseOrderMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRAcSupPurchaseOrderMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGRRAcSupPurchaseOrderMIDNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRAcSupPurchaseOrderMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGRRSupplierDONumberNull() As Boolean
            ' The delivery order number, invoice number and invoice date each have their own null
            ' test. Check each one before reading it, because a value in one column does not imply
            ' a value in the others.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRSupplierDONumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGRRSupplierDONumberNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRSupplierDONumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGRRSupplierInvoiceNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRSupplierInvoiceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGRRSupplierInvoiceNumberNull()
            ' Clearing the invoice number leaves the invoice date in place. Clear both if they
            ' must change together.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRSupplierInvoiceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGRRSupplierInvoiceDateNull() As Boolean
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRSupplierInvoiceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGRRSupplierInvoiceDateNull()
            Me(Me.tableAcApprovalSupGoodsReceiveNoteM.GRRSupplierInvoiceDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcApprovalSupGoodsReceiveNoteMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set once in the constructor and exposed only through read-only
        ''' properties. A handler therefore sees exactly what was passed when the event was raised.
        ''' </summary>
        Private eventRow As AcApprovalSupGoodsReceiveNoteMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcApprovalSupGoodsReceiveNoteMRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs carries no data of its own. Everything a handler reads comes from the two
            ' fields assigned below.
            MyBase.New
            ' The constructor does not check the row argument, so Row returns Nothing whenever
            ' Nothing was passed in.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcApprovalSupGoodsReceiveNoteMRow
            Get
                ' When Action is Delete, reading the row's current values throws
                ' DeletedRowInaccessibleException. Read DataRowVersion.Original instead to see
                ' what was removed.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Action separates Add, Change, Delete, Commit, Rollback, ChangeOriginal and
                ' ChangeCurrentAndOriginal. A handler that should react only to user edits needs
                ' to filter on it, because accepting or rejecting changes also raises row events.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcApprovalSupGoodsReceiveNoteDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same contract as the header event arguments: a detail row and its action, both fixed at
        ''' construction.
        ''' </summary>
        Private eventRow As AcApprovalSupGoodsReceiveNoteDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcApprovalSupGoodsReceiveNoteDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is stored without a check, so Row can be Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcApprovalSupGoodsReceiveNoteDRow
            Get
                ' On a Delete action, read the detail row's Original version. Its current version
                ' is no longer accessible.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Filter on this before acting, because commits and rollbacks arrive through the
                ' same event as edits.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcApprovalSupGoodsReceiveNoteFileRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same contract as the header event arguments: an attachment row and its action, both
        ''' fixed at construction.
        ''' </summary>
        Private eventRow As AcApprovalSupGoodsReceiveNoteFileRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcApprovalSupGoodsReceiveNoteFileRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is stored without a check, so Row can be Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcApprovalSupGoodsReceiveNoteFileRow
            Get
                ' On a Delete action, read the attachment row's Original version. Its current
                ' version is no longer accessible.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Filter on this before acting, because commits and rollbacks arrive through the
                ' same event as edits.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

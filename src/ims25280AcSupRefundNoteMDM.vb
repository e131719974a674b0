' Gives the typed AcSupRefundNoteM row, nested in the ims25280AcSupRefundNoteMDM dataset, a pair
' of members for each nullable column it covers. For each pair, an Is...Null function asks
' DataRow.IsNull and a Set...Null sub writes DBNull through the row indexer. Every member reaches
' its DataColumn through the row's tableAcSupRefundNoteM reference, so each works only on a row of
' that table. No member tests or clears more than one column, so related columns such as range
' ends, IDs and names are kept in step only by the caller. Option Strict Off lets Object values
' convert to typed variables implicitly, so a failed conversion shows up only at run time.
Option Strict Off
Option Explicit On


Partial Public Class ims25280AcSupRefundNoteMDM
    Inherits DataSet

    Partial Public Class AcSupRefundNoteMRow
        Inherits DataRow

        ''' <summary>
        ''' Changes made in this file are overwritten when the dataset designer regenerates it, so
        ''' hand-written members belong in another Partial declaration of AcSupRefundNoteMRow.
        ''' DebuggerNonUserCode makes the debugger step over these members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentDiscountTypeNull()
            ' Writing through the row indexer raises the table's ColumnChanging and ColumnChanged
            ' events. For a row already in a table, it moves an Unchanged row to Modified, so a
            ' later adapter Update sends the null to the database. If the column has AllowDBNull
            ' set to False, the write throws NoNullAllowedException instead. After BeginEdit, the
            ' null stays in the proposed version and that check waits until EndEdit. On a deleted
            ' row the write throws DeletedRowInaccessibleException.
            Me(Me.tableAcSupRefundNoteM.DocumentDiscountTypeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On a Deleted row this throws DeletedRowInaccessibleException, because IsNull reads the
        ''' row's default version and a deleted row has none. To test the value the row had before
        ''' deletion, pass DataRowVersion.Original to the IsNull overload instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRefDocumentNoNull() As Boolean
            ' IsNull is True only when the stored value is DBNull. An empty string or a zero is a
            ' value and gives False. The lookup goes by the DataColumn object, so no search by
            ' column name is made.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.RefDocumentNoColumn)
        End Function

        ''' <summary>
        ''' Worked case: after BeginEdit, calling this and then IsRefDocumentNoNull gives True,
        ''' because both read the proposed version. CancelEdit then discards the proposed DBNull and
        ''' the old reference number reads back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRefDocumentNoNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker a DataRow stores for
            ' an empty column.
            Me(Me.tableAcSupRefundNoteM.RefDocumentNoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Calling ToString on the stored value turns DBNull into an empty string, so code that
        ''' reads the remark that way cannot tell a cleared remark from a blank one. This method is
        ''' the way to tell them apart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentRemarkNull() As Boolean
            ' An empty remark and a cleared remark are different states. Only the cleared one
            ' makes this return True.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.DocumentRemarkColumn)
        End Function

        ''' <summary>
        ''' After AcceptChanges the row is Unchanged. This call makes it Modified and keeps the old
        ''' remark as the Original version. RejectChanges restores it, and GetChanges on the dataset
        ''' includes the row until changes are accepted again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentRemarkNull()
            ' A ColumnChanging handler on the table sees DBNull as e.ProposedValue and may replace
            ' it. After this line the column holds whatever the handler left there, so it is not
            ' always DBNull.
            Me(Me.tableAcSupRefundNoteM.DocumentRemarkColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The four extra remarks are separate columns, each tested and cleared on its own.
        ''' Clearing one leaves the other three as they are.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark1Null() As Boolean
            ' In a DataView RowFilter or DataTable.Select, a comparison with DBNull is never true.
            ' "ExtraRemark1 = 'x'" skips a row cleared here, and only "ExtraRemark1 IS NULL"
            ' selects it.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ExtraRemark1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark1Null()
            ' With Option Strict Off, assigning this column's indexer value to a String variable
            ' still compiles. Once this line has stored DBNull, that conversion throws
            ' InvalidCastException at run time, so check IsExtraRemark1Null first.
            Me(Me.tableAcSupRefundNoteM.ExtraRemark1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark2Null() As Boolean
            ' In an ascending DataView sort on this column, rows holding DBNull come before rows
            ' with any text, an empty string included.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ExtraRemark2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark2Null()
            ' On a Detached row from NewRow the write succeeds, but the row stays Detached and
            ' nothing reaches the database until the row is added to the table.
            Me(Me.tableAcSupRefundNoteM.ExtraRemark2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark3Null() As Boolean
            ' Returns True for a fresh row from NewRow when nothing has been written to this
            ' column. A new row starts each column at its DefaultValue, and DefaultValue is DBNull
            ' unless it was set.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ExtraRemark3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark3Null()
            ' On a row in the Added state the write keeps it Added. The adapter therefore still
            ' sends an INSERT, with NULL for this column, rather than an UPDATE.
            Me(Me.tableAcSupRefundNoteM.ExtraRemark3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ExtraRemark4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark4Null()
            ' Outside an edit, each Set...Null call raises RowChanging and RowChanged on its own.
            ' Clearing all four remarks inside one BeginEdit and EndEdit raises the row events
            ' once, at EndEdit, and defers the constraint checks to that point.
            Me(Me.tableAcSupRefundNoteM.ExtraRemark4Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentNoteNull() As Boolean
            ' A note cleared by SetDocumentNoteNull and a note never written both store DBNull, so
            ' this returns True for both and cannot tell them apart.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.DocumentNoteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcSupRefundNoteM.DocumentNoteColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsImportDeclarationNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ImportDeclarationNumberColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetImportDeclarationNumberNull()
            ' After this write, DataTable.GetChanges with DataRowState.Modified returns a copy
            ' that includes this row. That copy keeps the old declaration number as its Original
            ' version and DBNull as its Current version.
            Me(Me.tableAcSupRefundNoteM.ImportDeclarationNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The audit fields CreateBy, CreateDate, EditBy and EditDate are cleared one at a time.
        ''' Nothing here keeps the name and the date of the same action in step, so a row can end up
        ''' with a creator but no creation date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            ' To learn whether the creator was already null when the row was loaded, call IsNull
            ' with DataRowVersion.Original. On an Added row that call throws
            ' VersionNotFoundException, because such a row has no original version.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.CreateByColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            ' On an Unchanged row this write turns the dataset's HasChanges to True. It stays True
            ' until AcceptChanges or RejectChanges runs.
            Me(Me.tableAcSupRefundNoteM.CreateByColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            ' A date column that holds DateTime.MinValue, or any other date, is not null. Only
            ' DBNull returns True.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.CreateDateColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            ' A DateTime variable cannot hold DBNull. Once the date is cleared, reading it back
            ' with CDate or an implicit conversion throws InvalidCastException.
            Me(Me.tableAcSupRefundNoteM.CreateDateColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            ' Worked case: a row with an EditDate but a cleared EditBy returns True here and False
            ' from IsEditDateNull, since each column is tested alone.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EditByColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            ' WriteXml leaves a DBNull column out of the row's element. In the written XML, a
            ' cleared editor therefore shows up as a missing element, not as an empty one.
            Me(Me.tableAcSupRefundNoteM.EditByColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EditDateColumn)
        End Function

        ''' <summary>
        ''' Clearing EditDate on an Unchanged row makes it Modified. The row is then written back
        ''' with a null edit date unless other code sets the date again before the update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            Me(Me.tableAcSupRefundNoteM.EditDateColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcSupplierNameNull() As Boolean
            ' Supplier name is a separate column from the supplier's e-invoice registration name,
            ' so one can be null while the other holds text.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcSupplierNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcSupplierNameNull()
            Me(Me.tableAcSupRefundNoteM.AcSupplierNameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcTermDescNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcTermDescColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcTermDescNull()
            Me(Me.tableAcSupRefundNoteM.AcTermDescColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcLocationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcLocationDescColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcLocationDescNull()
            ' ColumnChanged fires after the value is stored, so a handler there already reads
            ' DBNull as the current value. Calling this a second time leaves the column at DBNull
            ' without throwing.
            Me(Me.tableAcSupRefundNoteM.AcLocationDescColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The company ID and company name are separate columns. Clearing the ID leaves the name in
        ''' place, so a row can carry a company name with no ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcCompanyIDNull() As Boolean
            ' DataTable.Select("AcCompanyID = 5") leaves out a row whose ID was cleared, while
            ' "AcCompanyID IS NULL" finds it. A lookup by ID never matches a cleared row.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcCompanyIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcCompanyIDNull()
            Me(Me.tableAcSupRefundNoteM.AcCompanyIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcCompanyNameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcCompanyNameNull()
            Me(Me.tableAcSupRefundNoteM.AcCompanyNameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSSTExemptionCertNumberNull() As Boolean
            ' A certificate number of blank text is a value and gives False. Code that must treat
            ' blank and missing alike has to check both this and the trimmed length.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.SSTExemptionCertNumberColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSSTExemptionCertNumberNull()
            ' Only this column changes. The supplier's SST registration number is a different
            ' column and keeps its value.
            Me(Me.tableAcSupRefundNoteM.SSTExemptionCertNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Document status and overall status are two columns. Clearing one does not clear the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcEInvoiceDocumentStatusIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcEInvoiceDocumentStatusIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcEInvoiceDocumentStatusIDNull()
            ' With Option Strict Off, CInt on this column after the clear throws
            ' InvalidCastException rather than giving 0. Test IsAcEInvoiceDocumentStatusIDNull
            ' before any conversion.
            Me(Me.tableAcSupRefundNoteM.AcEInvoiceDocumentStatusIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcEInvoiceDocumentOverallStatusIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.AcEInvoiceDocumentOverallStatusIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcEInvoiceDocumentOverallStatusIDNull()
            ' Outside an edit, RowChanged fires once for this write with DataRowAction.Change.
            ' Listeners therefore see a status change even though no new status was set.
            Me(Me.tableAcSupRefundNoteM.AcEInvoiceDocumentOverallStatusIDColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' From and To are independent columns. Clearing only one leaves a range with one open end.
        ''' Nothing here checks that From is not later than To.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsConsolidatedEInvoiceEligibleSubmitDateFromNull() As Boolean
            ' Worked case: From holds a date and To is cleared, so this returns False and
            ' IsConsolidatedEInvoiceEligibleSubmitDateToNull returns True. Code reading the range
            ' has to handle all four null combinations of the two ends.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetConsolidatedEInvoiceEligibleSubmitDateFromNull()
            ' Clearing From on an Unchanged row makes it Modified even when To is untouched.
            ' RejectChanges puts both ends back as they were before the change.
            Me(Me.tableAcSupRefundNoteM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing To does not clear ConsolidatedEInvoiceEligibleSubmitDateFrom. Clear both when
        ''' the whole range is to be removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsConsolidatedEInvoiceEligibleSubmitDateToNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ConsolidatedEInvoiceEligibleSubmitDateToColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetConsolidatedEInvoiceEligibleSubmitDateToNull()
            ' Leaves ConsolidatedEInvoiceScheduledSubmitDate unchanged, so a scheduled date can
            ' remain after both ends of the eligible range are cleared.
            Me(Me.tableAcSupRefundNoteM.ConsolidatedEInvoiceEligibleSubmitDateToColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsConsolidatedEInvoiceScheduledSubmitDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.ConsolidatedEInvoiceScheduledSubmitDateColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetConsolidatedEInvoiceScheduledSubmitDateNull()
            ' Once this date is cleared, reading it into a DateTime throws InvalidCastException.
            ' Code that acts on the scheduled date has to skip rows for which
            ' IsConsolidatedEInvoiceScheduledSubmitDateNull returns True.
            Me(Me.tableAcSupRefundNoteM.ConsolidatedEInvoiceScheduledSubmitDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing only one end of this range leaves the other end as it was, the same as for the
        ''' consolidated range. The scheduled submit date is a third, separate column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleSubmitDateFromNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleSubmitDateFromColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleSubmitDateFromNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleSubmitDateFromColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleSubmitDateToNull() As Boolean
            ' A RowFilter that compares EInvoiceEligibleSubmitDateTo with a date leaves out a row
            ' whose To end is cleared. An open-ended range drops out of such a query unless the
            ' filter adds OR EInvoiceEligibleSubmitDateTo IS NULL.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleSubmitDateToColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleSubmitDateToNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleSubmitDateToColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleScheduledSubmitDateNull() As Boolean
            ' This column and ConsolidatedEInvoiceScheduledSubmitDate are different columns.
            ' Testing or clearing one tells nothing about the other.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleScheduledSubmitDateColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleScheduledSubmitDateNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleScheduledSubmitDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The reject and cancel ranges follow the same rule as the submit ranges. From and To are
        ''' cleared separately and are never compared here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleRequestRejectDateFromNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleRequestRejectDateFromColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleRequestRejectDateFromNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleRequestRejectDateFromColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleRequestRejectDateToNull() As Boolean
            ' Returns True when the To end alone is null. Combine it with
            ' IsEInvoiceEligibleRequestRejectDateFromNull to tell a fully cleared range from a
            ' half-open one.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleRequestRejectDateToColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleRequestRejectDateToNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleRequestRejectDateToColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleCancelDateFromNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleCancelDateFromColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleCancelDateFromNull()
            ' Clearing the cancel range's From end leaves the reject range untouched, because the
            ' two ranges are separate pairs of columns.
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleCancelDateFromColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceEligibleCancelDateToNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceEligibleCancelDateToColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceEligibleCancelDateToNull()
            ' When both cancel ends are cleared inside one BeginEdit and EndEdit, RowChanged fires
            ' once for the pair rather than once per column.
            Me(Me.tableAcSupRefundNoteM.EInvoiceEligibleCancelDateToColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The doubled Is comes from the column name IsConsolidatedEInvoice inside the Is...Null
        ''' pattern. This method tests for null; it does not read the flag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsConsolidatedEInvoiceNull() As Boolean
            ' Call this before converting the stored value to Boolean, because CBool on DBNull
            ' throws InvalidCastException.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.IsConsolidatedEInvoiceColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsConsolidatedEInvoiceNull()
            ' Clearing the flag leaves EInvoiceDocumentNumber_Consolidated in place. A row can
            ' keep a consolidated document number with no flag set.
            Me(Me.tableAcSupRefundNoteM.IsConsolidatedEInvoiceColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceDocumentNumber_ConsolidatedNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceDocumentNumber_ConsolidatedColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceDocumentNumber_ConsolidatedNull()
            ' Clearing the number leaves IsConsolidatedEInvoice as it is. The row can keep the
            ' flag with no document number, the reverse of what SetIsConsolidatedEInvoiceNull can
            ' leave.
            Me(Me.tableAcSupRefundNoteM.EInvoiceDocumentNumber_ConsolidatedColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Supplier and buyer registration names are separate columns. Clearing the supplier's name
        ''' leaves the buyer's untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceRegName_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceRegName_SupplierColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceRegName_SupplierNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceRegName_SupplierColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceRegName_BuyerNull() As Boolean
            ' Worked case: a row with a supplier registration name and no buyer name gives False
            ' from IsEInvoiceRegName_SupplierNull and True here.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceRegName_BuyerColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceRegName_BuyerNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceRegName_BuyerColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The supplier's TIN, registration number, registration type, SST number and tourism tax
        ''' number are each tested on their own. One being null says nothing about the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceRegTIN_SupplierNull() As Boolean
            ' A TIN stored as blank text is a value and gives False. Only DBNull counts as an
            ' absent TIN.
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceRegTIN_SupplierColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceRegTIN_SupplierNull()
            ' Clearing the TIN leaves EInvoiceSupplierRegType in place, so the row can name a
            ' registration type with no TIN.
            Me(Me.tableAcSupRefundNoteM.EInvoiceRegTIN_SupplierColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceRegNumber_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceRegNumber_SupplierColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceRegNumber_SupplierNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceRegNumber_SupplierColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceSupplierRegTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceSupplierRegTypeColumn)
        End Function

        ''' <summary>
        ''' Clearing the registration type leaves the TIN and the registration numbers in place.
        ''' Nothing here checks that they still agree with the type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceSupplierRegTypeNull()
            Me(Me.tableAcSupRefundNoteM.EInvoiceSupplierRegTypeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceRegSSTNumber_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceRegSSTNumber_SupplierColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceRegSSTNumber_SupplierNull()
            ' Only this SST registration column is cleared. SSTExemptionCertNumber is a separate
            ' column and keeps its value.
            Me(Me.tableAcSupRefundNoteM.EInvoiceRegSSTNumber_SupplierColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEInvoiceRegTourismTaxRegNumber_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNoteM.EInvoiceRegTourismTaxRegNumber_SupplierColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEInvoiceRegTourismTaxRegNumber_SupplierNull()
            ' Like every other member here, it clears one column. Clearing the whole supplier
            ' registration takes one call to each Set...Null in this group: TIN, registration
            ' number, type, SST number and this one.
            Me(Me.tableAcSupRefundNoteM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = System.Convert.DBNull
        End Sub

    End Class

End Class

' Gives each row of the AcEInvoiceConsolidateM table, a DataRow subtype nested in this DataSet
' subtype, one pair of members for each column covered here. The function returns DataRow.IsNull
' for that column, and the sub assigns Convert.DBNull to it through the row indexer. Every member
' reaches its DataColumn through tableAcEInvoiceConsolidateM, so columns are addressed by object
' rather than by name or index. A function and sub of one pair touch only their own column and
' share no state beyond the row's values, so they can be called in any order, and a successful sub
' call shows in the matching function at once.
Partial Public Class ims25260AcEInvoiceConsolidateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True only when the buyer's first address line holds DBNull, and any stored value
        ''' yields False; DebuggerNonUserCode makes the debugger step over this member and the
        ''' others like it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressLine1_BuyerNull() As Boolean
            ' Because IsNull is given a DataColumn, it checks that the column belongs to the row's
            ' own table and throws ArgumentException if it does not.
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressLine1_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' After this runs, IsEInvoiceAddressLine1_BuyerNull reports True for the row until some
        ''' other value is stored in the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressLine1_BuyerNull()
            ' Convert.DBNull is DBNull.Value, and the indexer applies the normal DataRow checks,
            ' so a column whose AllowDBNull is False throws NoNullAllowedException here.
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressLine1_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressLine2_BuyerNull() As Boolean
            ' IsNull reads the row's default version: the proposed value while a BeginEdit is
            ' open, otherwise the current value.
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressLine2_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' On an attached row in the Unchanged state this write moves RowState to Modified, while a
        ''' Detached row stays Detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressLine2_BuyerNull()
            ' Assigning through the indexer raises the table's ColumnChanging and ColumnChanged
            ' events for this column, and handlers see DBNull as the proposed value.
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressLine2_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull makes this return True, so a postal zone holding any actual value, zero
        ''' included, counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressPostalZone_BuyerNull() As Boolean
            ' If the row has been deleted, its current version no longer exists, and IsNull throws
            ' DeletedRowInaccessibleException instead of returning a result.
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressPostalZone_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit this write is only proposed, and CancelEdit restores the
        ''' earlier buyer postal zone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressPostalZone_BuyerNull()
            ' RejectChanges on the row or its table brings back the value held before this write,
            ' provided AcceptChanges has not been called since.
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressPostalZone_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the buyer city name holds DBNull, taking IsNull's answer as it is with
        ''' no trimming or text comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressCityName_BuyerNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressCityName_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the buyer city leaves the other buyer address columns as they are, because each
        ''' Set...Null sub writes exactly one column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressCityName_BuyerNull()
            ' If a DataView over the table filters or sorts on the buyer city, this write can move
            ' the row into or out of that view.
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceAddressCityName_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the buyer state ID for DBNull only: if the column holds 0, that is a stored value,
        ''' so this returns False and the row counts as having a state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressStateID_BuyerNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressStateID_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' Clears the buyer state ID without touching the buyer country ID; code that needs both
        ''' cleared must also call SetAcEInvoiceAddressCountryID_BuyerNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressStateID_BuyerNull()
            ' If this column is the child side of a ForeignKeyConstraint, DBNull is exempt from
            ' the parent-row lookup, so clearing it does not trip that constraint.
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressStateID_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the buyer country ID independently of the state ID, so a row can report a null
        ''' state with a present country, or the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressCountryID_BuyerNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressCountryID_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' Clears the buyer country only; the shipping recipient country is a different column and
        ''' keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressCountryID_BuyerNull()
            ' On an attached row inside BeginEdit, RowState does not change until EndEdit commits
            ' this proposed DBNull.
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressCountryID_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the supplier's registration contact number; supplier and buyer numbers are two
        ''' columns, so each side has to be checked with its own method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegContactNumber_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceRegContactNumber_SupplierColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the supplier contact number only, and the buyer's number, cleared by
        ''' SetEInvoiceRegContactNumber_BuyerNull, keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegContactNumber_SupplierNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegContactNumber_SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Buyer counterpart of IsEInvoiceRegContactNumber_SupplierNull, which reads a different
        ''' column through the same IsNull call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegContactNumber_BuyerNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceRegContactNumber_BuyerColumn)
        End Function
        
        ''' <summary>
        ''' Once this runs on an attached row that was Unchanged, HasChanges on a DataSet holding
        ''' the table reports True, and GetChanges includes the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegContactNumber_BuyerNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegContactNumber_BuyerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports only whether the version column is DBNull and does not inspect or compare any
        ''' version value stored there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceVersionNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceVersionColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the version writes only that column, and header columns such as the document
        ''' type ID keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceVersionNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the document type ID for DBNull. For example, a row whose column holds 0 returns
        ''' False, because 0 is a stored value, while a row never given a value returns True only if
        ''' the column's default was DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceDocumentTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentTypeIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the document type ID; expression columns in the table that reference it, if any,
        ''' are recomputed by DataTable after the write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceDocumentTypeIDNull()
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the document number column holds DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceDocumentNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceDocumentNumberColumn)
        End Function
        
        ''' <summary>
        ''' ColumnChanging handlers on the table can reject this DBNull by throwing before it is
        ''' stored, so callers should expect exceptions from those handlers as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceDocumentNumberNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceDocumentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns IsNull's answer for EInvoiceValidationUUID_Original and does not check whether a
        ''' present value is well formed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceValidationUUID_OriginalNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceValidationUUID_OriginalColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to EInvoiceValidationUUID_Original; on a Deleted row the write throws
        ''' instead of clearing the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceValidationUUID_OriginalNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceValidationUUID_OriginalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the cancel reason holds DBNull, and False means the column holds some value,
        ''' whatever that value is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceCancelReasonNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceCancelReasonColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the cancel reason is a single-column write, and no other column on the row is
        ''' changed along with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceCancelReasonNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceCancelReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EInvoiceDate and EInvoiceDateTime are separate columns, so the date can be null while
        ''' the date-time holds a value, and each is tested on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceDateColumn)
        End Function
        
        ''' <summary>
        ''' If the column holds DateTime.MinValue, that is a value, not DBNull; only this sub makes
        ''' IsEInvoiceDateNull return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceDateNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the date-time column only and says nothing about EInvoiceDate, which
        ''' IsEInvoiceDateNull checks separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceDateTimeColumn)
        End Function
        
        ''' <summary>
        ''' Clears the date-time without clearing EInvoiceDate; callers that want both empty must
        ''' call both Set...Null subs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceDateTimeNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the issuer digital signature column is DBNull and does not examine the
        ''' content of a stored signature.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceIssuerDigitalSignatureNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceIssuerDigitalSignatureColumn)
        End Function
        
        ''' <summary>
        ''' Removes the stored signature by writing DBNull, and RejectChanges before AcceptChanges
        ''' brings the earlier signature back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceIssuerDigitalSignatureNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceIssuerDigitalSignatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the currency ID for DBNull only. For example, if the column holds 0 the result is
        ''' False, and after SetAcEInvoiceCurrencyIDNull it is True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceCurrencyIDNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceCurrencyIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the currency ID; if a DataView over the table sorts on this column, the row's
        ''' position in that view can change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceCurrencyIDNull()
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceCurrencyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull in the billing frequency ID gives True, and any stored ID gives False,
        ''' whatever it refers to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceBillingFrequencyIDNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceBillingFrequencyIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the billing frequency ID alone; the billing period start and end dates keep their
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceBillingFrequencyIDNull()
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceBillingFrequencyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Start and end of the billing period are separate columns, so a row can report a start
        ''' date while its end date is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceBillingPeriodStartDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceBillingPeriodStartDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the start date; IsEInvoiceBillingPeriodEndDateNull keeps returning whatever
        ''' it did before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceBillingPeriodStartDateNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceBillingPeriodStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the end date of the billing period independently of the start date, using the same
        ''' default-version read as the other checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceBillingPeriodEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceBillingPeriodEndDateColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the end date and raises the table's column-change events for that
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceBillingPeriodEndDateNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceBillingPeriodEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the document-level item tax type ID for DBNull, and a stored 0 counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceItemTaxTypeID_DocumentNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceItemTaxTypeID_DocumentColumn)
        End Function
        
        ''' <summary>
        ''' Clears the document-level item tax type ID; if it is the child key of a foreign-key
        ''' constraint, DBNull skips the parent check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceItemTaxTypeID_DocumentNull()
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceItemTaxTypeID_DocumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the tax exemption details column holds DBNull, with no check of the text
        ''' a present value contains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceDocumentTaxExemptionDetailsNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceDocumentTaxExemptionDetailsColumn)
        End Function
        
        ''' <summary>
        ''' Clears the tax exemption details; on a Detached row the write succeeds and RowState
        ''' stays Detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceDocumentTaxExemptionDetailsNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceDocumentTaxExemptionDetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the payment mode ID for DBNull; as with the other ID columns, any stored number, 0
        ''' included, returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoicePaymentModeIDNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoicePaymentModeIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the payment mode ID only; the supplier bank account number and payment terms are
        ''' separate columns and stay as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoicePaymentModeIDNull()
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoicePaymentModeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the supplier bank account number is DBNull and does not validate a
        ''' stored number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceSupplierBankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceSupplierBankAccountNumberColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the bank account number; a column with AllowDBNull set to False rejects
        ''' it with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceSupplierBankAccountNumberNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceSupplierBankAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the payment terms column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoicePaymentTermsNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoicePaymentTermsColumn)
        End Function
        
        ''' <summary>
        ''' Clears the payment terms; inside BeginEdit this remains a proposed value that CancelEdit
        ''' discards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoicePaymentTermsNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoicePaymentTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Prepayment date and prepayment date-time are two columns, so each needs its own check,
        ''' just like EInvoiceDate and EInvoiceDateTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoicePrePaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoicePrePaymentDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the prepayment date without touching the prepayment date-time or the prepayment
        ''' reference number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoicePrePaymentDateNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoicePrePaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the prepayment date-time only; DateTime.MinValue stored there is a value and gives
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoicePrePaymentDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoicePrePaymentDateTimeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the prepayment date-time; RejectChanges before AcceptChanges restores
        ''' the earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoicePrePaymentDateTimeNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoicePrePaymentDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the prepayment reference number holds DBNull, taking IsNull's answer
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoicePrePaymentReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoicePrePaymentReferenceNumberColumn)
        End Function
        
        ''' <summary>
        ''' Clears the prepayment reference, which marks an attached Unchanged row as Modified so
        ''' that it appears in GetChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoicePrePaymentReferenceNumberNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoicePrePaymentReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the bill reference number for DBNull; it is independent of the prepayment
        ''' reference checked above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceBillReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceBillReferenceNumberColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the bill reference number and raises ColumnChanging and ColumnChanged
        ''' for that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceBillReferenceNumberNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceBillReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the shipping recipient name is DBNull; the buyer address columns are not
        ''' consulted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceShippingRecipientNameNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the recipient name but leaves the recipient address lines, postal zone, city,
        ''' state and country as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceShippingRecipientNameNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceShippingRecipientAddressLine0Null() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressLine0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceShippingRecipientAddressLine0Null()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressLine0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceShippingRecipientAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceShippingRecipientAddressLine1Null()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceShippingRecipientAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceShippingRecipientAddressLine2Null()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the recipient postal zone holds DBNull, and any stored value, zero
        ''' included, is reported as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceShippingRecipientAddressPostalZoneNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressPostalZoneColumn)
        End Function
        
        ''' <summary>
        ''' Clears the recipient postal zone; a DataView filtering on that column can drop or add
        ''' the row as a result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceShippingRecipientAddressPostalZoneNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressPostalZoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the recipient city name, independently of the buyer city that
        ''' IsEInvoiceAddressCityName_BuyerNull checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceShippingRecipientAddressCityNameNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressCityNameColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the recipient city and leaves the buyer city untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceShippingRecipientAddressCityNameNull()
            Me(Me.tableAcEInvoiceConsolidateM.EInvoiceShippingRecipientAddressCityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the recipient state ID for DBNull only. For example, a column holding 0 returns
        ''' False, and after SetAcEInvoiceAddressStateID_ShippingRecipientNull it returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressStateID_ShippingRecipientNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressStateID_ShippingRecipientColumn)
        End Function
        
        ''' <summary>
        ''' Clears the recipient state ID but not the recipient country ID, so a caller resetting
        ''' the whole recipient address must clear each column in turn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressStateID_ShippingRecipientNull()
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the recipient country ID, which is separate from the buyer country ID, so the two
        ''' can differ in nullness on the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressCountryID_ShippingRecipientNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressCountryID_ShippingRecipientColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the recipient country ID; if it is a foreign-key child column, DBNull
        ''' is exempt from the parent lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressCountryID_ShippingRecipientNull()
            ' The indexer call validates the value against the column, so AllowDBNull False raises
            ' NoNullAllowedException here just as it does for the other Set...Null subs.
            Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

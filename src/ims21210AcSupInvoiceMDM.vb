' Defines a typed DataSet class whose nested typed table exposes read-only accessors, each
' returning one DataColumn for a row type, AcSupInvoiceMRow. The columns cover credit-control
' flags and figures, e-invoice status IDs and submit, reject and cancel date windows, supplier and
' buyer registration and address details, document totals, tax, currency, billing and payment
' details. Each getter returns a private column field of the table, so callers that index rows,
' build filter strings from ColumnName or match column-change events all work with the same object
' per column. No getter reads, converts, computes or validates any row value. Type conversion,
' null rules and constraints are applied by DataColumn and DataRow when a value is stored.
Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupInvoiceMRow)
        
        ''' <summary>
        ''' These properties return the DataColumn objects themselves, never row values. Indexing a
        ''' DataRow with the column object skips the by-name lookup a string index does, and it
        ''' keeps working if only the column's ColumnName string is changed. DebuggerNonUserCode
        ''' makes the debugger step over these getters, and GeneratedCode marks them as
        ''' TypedDataSetGenerator output. The dataset designer replaces this file when it
        ''' regenerates, so custom logic belongs in a separate Partial declaration of the same
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSVTColumn() As Global.System.Data.DataColumn
            Get
                ' The getter has no setter and returns the same field on every call, so a caller
                ' may cache the column or compare it by reference across calls. Reading through
                ' LINQ to DataSet behaves like this: row.Field(Of
                ' Boolean?)(table.IsEnableSVTColumn) yields Nothing for DBNull, while row.Field(Of
                ' Boolean) on the same DBNull throws InvalidCastException.
                Return Me.columnIsEnableSVT
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the allowance flag for going over the credit limit. A filter comparing this
        ''' column to False leaves out rows holding DBNull, while the expression IsNull(name, False)
        ''' = False also matches those rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowExceedCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                ' If this field has not been assigned when the getter runs, the result is Nothing,
                ' and indexing a DataRow with a Nothing column throws instead of returning a
                ' value.
                Return Me.columnIsAllowExceedCreditLimit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the allowance flag for going past the credit term. A value written through this
        ''' column is converted to the column's DataType, and a value that cannot be converted makes
        ''' the DataRow setter throw ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowExceedCreditTermColumn() As Global.System.Data.DataColumn
            Get
                ' A DataColumn belongs to a single table instance. The returned object cannot
                ' index a row of another AcSupInvoiceMDataTable, including one built by Copy or
                ' Clone, so use that row's own table to get its column.
                Return Me.columnIsAllowExceedCreditTerm
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in these getters compares the credit limit with LocalBalanceAmount. With a limit
        ''' of 5000 and a balance of 6200, IsExceedCreditLimit keeps whatever it last held until
        ''' other code writes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                ' When the row holds DBNull here, row(LocalCreditLimitColumn) returns DBNull.Value
                ' and a direct conversion such as CDec throws InvalidCastException. Test
                ' row.IsNull(LocalCreditLimitColumn) first; that overload also skips the name
                ' lookup.
                Return Me.columnLocalCreditLimit
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter take string expressions that name columns by
        ''' ColumnName, not by these objects. Build filter strings from
        ''' LocalBalanceAmountColumn.ColumnName rather than a literal, so a rename cannot leave a
        ''' filter pointing at a column that no longer exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                ' row(LocalBalanceAmountColumn, DataRowVersion.Original) returns the value as of
                ' the last AcceptChanges, which lets code measure how far the balance moved in an
                ' edit. An Added row has no Original version, so that read throws
                ' VersionNotFoundException.
                Return Me.columnLocalBalanceAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the longest-outstanding date. It is not linked to the day-count column: a date
        ''' 45 days back next to a stored count of 30 stays that way until some code rewrites one of
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongestOutstandingDateColumn() As Global.System.Data.DataColumn
            Get
                ' In a filter string on this column, date literals go between # signs. A plain
                ' quoted string is compared as text, not as a date.
                Return Me.columnLongestOutstandingDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the outstanding day count, which stands apart from TermDays. With TermDays at 30
        ''' and this count at 45, nothing in these accessors sets IsExceedCreditTerm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongestOustandingDaysColumn() As Global.System.Data.DataColumn
            Get
                ' The getter returns the field itself, so a ColumnChanging or ColumnChanged
                ' handler on this table can test e.Column Is LongestOustandingDaysColumn to react
                ' to this one column only.
                Return Me.columnLongestOustandingDays
            End Get
        End Property
        
        ''' <summary>
        ''' IsExceedCreditTermColumn and IsExceedCreditLimitColumn are columns distinct from
        ''' IsAllowExceedCreditTermColumn and IsAllowExceedCreditLimitColumn. Reading or setting one
        ''' flag has no effect on the others through these accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExceedCreditTermColumn() As Global.System.Data.DataColumn
            Get
                ' Assigning DBNull.Value through this column throws NoNullAllowedException only
                ' when the column's AllowDBNull is False. Otherwise the flag simply becomes
                ' DBNull.
                Return Me.columnIsExceedCreditTerm
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored exceed-limit flag, not a live test. Its value changes only when code
        ''' writes it through this column or by its name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExceedCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                ' When checking this flag across many rows, fetch the column once before the loop
                ' and index each row with it, rather than calling the property on every pass.
                Return Me.columnIsExceedCreditLimit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the term-days column. Any arithmetic with it, such as adding the term to an
        ''' invoice date, is left to callers; the getter only hands back the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TermDaysColumn() As Global.System.Data.DataColumn
            Get
                ' A row made with NewRow starts with the column's DefaultValue. When no default is
                ' set, that value is DBNull.
                Return Me.columnTermDays
            End Get
        End Property
        
        ''' <summary>
        ''' Returns another flag column. Setting or clearing it does not add, remove or blank any of
        ''' the e-invoice columns that follow, since each of them holds its own stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableEInvoiceMYSColumn() As Global.System.Data.DataColumn
            Get
                ' DataView.Sort also names columns by string, so sorting on this flag uses
                ' IsEnableEInvoiceMYSColumn.ColumnName, which keeps in step with the column
                ' object.
                Return Me.columnIsEnableEInvoiceMYS
            End Get
        End Property
        
        ''' <summary>
        ''' AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID and
        ''' AcEInvoiceDocumentOverallStatusID are three independent columns. Updating one status
        ''' column does not update the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentFlowIDColumn() As Global.System.Data.DataColumn
            Get
                ' The flow ID is stored as a plain value. Nothing in this class resolves it
                ' against another table.
                Return Me.columnAcEInvoiceDocumentFlowID
            End Get
        End Property
        
        ''' <summary>
        ''' If a DataRelation in the dataset uses this column, GetParentRow with that relation
        ''' returns the linked row. Without one, the ID is only a stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentStatusIDColumn() As Global.System.Data.DataColumn
            Get
                ' The Ordinal of the returned column gives its position in row.ItemArray, for code
                ' that reads or writes row values by index.
                Return Me.columnAcEInvoiceDocumentStatusID
            End Get
        End Property
        
        ''' <summary>
        ''' Copying status from one row to another means assigning each of the three status columns
        ''' through its own accessor, since no call here moves them together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentOverallStatusIDColumn() As Global.System.Data.DataColumn
            Get
                ' The row indexer returns Object, so Is on two boxed IDs compares references, not
                ' values. Compare with Object.Equals or after converting.
                Return Me.columnAcEInvoiceDocumentOverallStatusID
            End Get
        End Property
        
        ''' <summary>
        ''' This is the first of several From/To and scheduled-date columns that run through
        ''' EInvoiceEligibleCancelDateTo. Each end of a pair is its own column. Unless a column has
        ''' AllowDBNull set to False, either end can hold DBNull while the other holds a date, so a
        ''' range test needs to check both ends before comparing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConsolidatedEInvoiceEligibleSubmitDateFromColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing here checks the order of a pair. A From later than its To is stored as
                ' given, and whether each end is inclusive depends on the code that compares
                ' against them.
                Return Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds DateTime values, the time part is kept. A To value at midnight
        ''' makes a &lt;= test exclude later times on that same day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConsolidatedEInvoiceEligibleSubmitDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsolidatedEInvoiceEligibleSubmitDateTo
            End Get
        End Property
        
        ''' <summary>
        ''' The scheduled consolidated submit date is a single column, not a pair. Nothing here
        ''' keeps it inside the From and To window above it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConsolidatedEInvoiceScheduledSubmitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsolidatedEInvoiceScheduledSubmitDate
            End Get
        End Property
        
        ''' <summary>
        ''' Starts the non-consolidated submit window, which is separate from the consolidated
        ''' window. Writing one window leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleSubmitDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleSubmitDateFrom
            End Get
        End Property
        
        ''' <summary>
        ''' The To end of the non-consolidated submit window. Setting it does not move the scheduled
        ''' date that follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleSubmitDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleSubmitDateTo
            End Get
        End Property
        
        ''' <summary>
        ''' Like its consolidated counterpart, this scheduled date is not held inside its window by
        ''' these accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleScheduledSubmitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleScheduledSubmitDate
            End Get
        End Property
        
        ''' <summary>
        ''' Starts the request-reject window, which is stored apart from the submit and cancel
        ''' windows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleRequestRejectDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleRequestRejectDateFrom
            End Get
        End Property
        
        ''' <summary>
        ''' The To end of the reject window. No getter here compares it with the From end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleRequestRejectDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleRequestRejectDateTo
            End Get
        End Property
        
        ''' <summary>
        ''' Starts the cancel window, separate from the reject window before it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleCancelDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleCancelDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceEligibleCancelDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceEligibleCancelDateTo
            End Get
        End Property
        
        ''' <summary>
        ''' IsConsolidatedEInvoice and EInvoiceDocumentNumber_Consolidated are stored apart. Nothing
        ''' here clears the number when the flag is changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsConsolidatedEInvoiceColumn() As Global.System.Data.DataColumn
            Get
                ' In LINQ, row.Field(Of Boolean?)(IsConsolidatedEInvoiceColumn) keeps DBNull rows
                ' apart as Nothing, so a filter on Value = False does not treat unknown rows as
                ' unconsolidated.
                Return Me.columnIsConsolidatedEInvoice
            End Get
        End Property
        
        ''' <summary>
        ''' Grouping rows by this column, for example with LINQ GroupBy on
        ''' row(EInvoiceDocumentNumber_ConsolidatedColumn), puts every DBNull row into one group,
        ''' because DBNull.Value is a single shared instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDocumentNumber_ConsolidatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceDocumentNumber_Consolidated
            End Get
        End Property
        
        ''' <summary>
        ''' Registration details come in parallel _Supplier and _Buyer columns, such as name, TIN,
        ''' registration number, SST number, email and contact number. Each party's value is stored
        ''' separately, so editing a supplier field never touches the matching buyer field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegName_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' If MaxLength is set on this column, assigning a longer string throws
                ' ArgumentException; the value is not cut short to fit.
                Return Me.columnEInvoiceRegName_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' To swap supplier and buyer details, hold one side in a temporary variable first. Each
        ''' write replaces the old value at once, so the second write would otherwise read the new
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegName_BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegName_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' The TIN is stored as given. The accessor does no format check, so any value the column's
        ''' DataType accepts goes in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegTIN_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegTIN_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' The registration number is a column of its own, separate from the TIN column and from
        ''' the registration-type column below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumber_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike its neighbours, this column name has no _Supplier suffix, and the buyer
        ''' counterpart is named EInvoiceBuyerRegType. Code that builds names by adding _Supplier or
        ''' _Buyer to a base name will not find either one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceSupplierRegTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceSupplierRegType
            End Get
        End Property
        
        ''' <summary>
        ''' The SST number has no checks here. DBNull and empty text are both accepted unless the
        ''' column's own settings forbid them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegSSTNumber_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegSSTNumber_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' The tourism tax registration number is stored as given, like the other supplier
        ''' registration columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegTourismTaxRegNumber_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegTourismTaxRegNumber_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' The email is stored without validation; these getters accept any string that fits the
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegEmail_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegEmail_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' AcEInvoiceSupplierMSICID_Supplier and EInvoiceRegBusinessActivityDescription_Supplier
        ''' are separate columns. Changing the ID here does not refresh the description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceSupplierMSICID_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' Holds an ID only. The matching description is not fetched or updated when the ID
                ' changes.
                Return Me.columnAcEInvoiceSupplierMSICID_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegBusinessActivityDescription_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the business activity description, kept as free text beside the ID.
                Return Me.columnEInvoiceRegBusinessActivityDescription_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' Buyer TIN; it has no link to the supplier TIN above, so the two can hold equal or
        ''' differing values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegTIN_BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegTIN_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' Buyer registration number, a column separate from the buyer TIN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumber_BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' Buyer registration type, named without the _Buyer suffix, which matches the
        ''' supplier-side pattern noted above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceBuyerRegTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceBuyerRegType
            End Get
        End Property
        
        ''' <summary>
        ''' Buyer SST number. DBNull is allowed unless AllowDBNull is False on the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegSSTNumber_BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegSSTNumber_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' Buyer email, stored as given with no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegEmail_BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegEmail_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' Supplier address lines are numbered from 0, so Line0, Line1 and Line2 are three columns.
        ''' A loop that reads them by index has to start at 0, not 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine0_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' Building a single address string from Line0 to Line2 needs a DBNull check on
                ' each line. Concatenating DBNull.Value directly with & throws
                ' InvalidCastException in Visual Basic.
                Return Me.columnEInvoiceAddressLine0_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine1_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' Line1 is the middle of the three supplier address line columns.
                Return Me.columnEInvoiceAddressLine1_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine2_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' Line2 is the last supplier address line column.
                Return Me.columnEInvoiceAddressLine2_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressPostalZone_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' The postal zone is stored apart from the city name. Neither is checked against
                ' the other here.
                Return Me.columnEInvoiceAddressPostalZone_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressCityName_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' City name, stored as free text.
                Return Me.columnEInvoiceAddressCityName_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressStateID_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' The state is held as an ID column, not as text. Showing it as a name needs a
                ' lookup outside these accessors.
                Return Me.columnAcEInvoiceAddressStateID_Supplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressCountryID_SupplierColumn() As Global.System.Data.DataColumn
            Get
                ' The country is also held as an ID. Nothing here checks the state ID against the
                ' country ID.
                Return Me.columnAcEInvoiceAddressCountryID_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' The buyer address columns mirror the supplier ones, from Line0 through the country ID.
        ''' Copying a supplier address into the buyer fields has to go column by column, because no
        ''' object here groups them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine0_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' A loop that copies supplier address columns to buyer ones can pair each supplier
                ' accessor with its buyer twin, from Line0 through the country ID, assigning one
                ' value per pair.
                Return Me.columnEInvoiceAddressLine0_Buyer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine1_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' Line1 of the buyer address.
                Return Me.columnEInvoiceAddressLine1_Buyer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine2_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' Line2 of the buyer address, the last of the three buyer lines.
                Return Me.columnEInvoiceAddressLine2_Buyer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressPostalZone_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' Buyer postal zone, independent of the buyer city.
                Return Me.columnEInvoiceAddressPostalZone_Buyer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressCityName_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' Buyer city name.
                Return Me.columnEInvoiceAddressCityName_Buyer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressStateID_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' Buyer state ID, which like the supplier's is stored as an ID and not resolved
                ' here.
                Return Me.columnAcEInvoiceAddressStateID_Buyer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressCountryID_BuyerColumn() As Global.System.Data.DataColumn
            Get
                ' Buyer country ID; no cross-check against the buyer state ID is made here.
                Return Me.columnAcEInvoiceAddressCountryID_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' Supplier contact number, stored as given with no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegContactNumber_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegContactNumber_Supplier
            End Get
        End Property
        
        ''' <summary>
        ''' Buyer contact number, separate from the supplier number above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegContactNumber_BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegContactNumber_Buyer
            End Get
        End Property
        
        ''' <summary>
        ''' The version value is stored per row. Nothing here checks it against the document type or
        ''' any other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceVersion
            End Get
        End Property
        
        ''' <summary>
        ''' Document type ID. Changing it has no effect on the document number or the original UUID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentTypeID
            End Get
        End Property
        
        ''' <summary>
        ''' If a Unique constraint covers this column, a duplicate number throws ConstraintException
        ''' when the dataset's EnforceConstraints is True. Without such a constraint, duplicates are
        ''' stored silently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDocumentNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceDocumentNumber
            End Get
        End Property
        
        ''' <summary>
        ''' EInvoiceValidationUUID_Original is its own column, separate from EInvoiceDocumentNumber
        ''' and AcEInvoiceDocumentTypeID. Setting one of them leaves the others unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceValidationUUID_OriginalColumn() As Global.System.Data.DataColumn
            Get
                ' Rows can be found by this value through Select on its ColumnName, or through
                ' LINQ comparing row(EInvoiceValidationUUID_OriginalColumn) to a given value.
                Return Me.columnEInvoiceValidationUUID_Original
            End Get
        End Property
        
        ''' <summary>
        ''' The cancel reason is stored as free text and is not tied to the cancel date window
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceCancelReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceCancelReason
            End Get
        End Property
        
        ''' <summary>
        ''' EInvoiceDate and EInvoiceDateTime are two independent columns. Writing one does not
        ''' change the other, so code that sets the date must also set the date-time if both are
        ''' expected to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                ' If the column holds DateTime values, a date written here carries whatever time
                ' part was assigned. The time is not cleared.
                Return Me.columnEInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDateTimeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the date-time column, kept apart from EInvoiceDate.
                Return Me.columnEInvoiceDateTime
            End Get
        End Property
        
        ''' <summary>
        ''' The accessor only hands over the column. It does not build or verify any signature value
        ''' stored in it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIssuerDigitalSignatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIssuerDigitalSignature
            End Get
        End Property
        
        ''' <summary>
        ''' Currency ID column; showing a currency code or name requires a lookup outside these
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceCurrencyID
            End Get
        End Property
        
        ''' <summary>
        ''' AcEInvoiceCurrencyID and EInvoiceCurrencyRate are separate columns. Changing the
        ''' currency ID leaves the stored rate as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceCurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                ' The rate is a stored value, and no amount column here is recalculated from it.
                ' With a rate change from 4 to 5, every total keeps its earlier figure.
                Return Me.columnEInvoiceCurrencyRate
            End Get
        End Property
        
        ''' <summary>
        ''' The billing frequency ID and the billing period start and end dates are independent
        ''' columns. Nothing here derives the end date from the frequency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceBillingFrequencyIDColumn() As Global.System.Data.DataColumn
            Get
                ' The billing frequency ID is stored as is. Nothing checks it against the billing
                ' period dates.
                Return Me.columnAcEInvoiceBillingFrequencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceBillingPeriodStartDateColumn() As Global.System.Data.DataColumn
            Get
                ' Billing period start, stored on its own.
                Return Me.columnEInvoiceBillingPeriodStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceBillingPeriodEndDateColumn() As Global.System.Data.DataColumn
            Get
                ' Billing period end. A start later than this end is accepted without any check
                ' here.
                Return Me.columnEInvoiceBillingPeriodEndDate
            End Get
        End Property
        
        ''' <summary>
        ''' AcEInvoiceItemTaxTypeID_Document and the per-tax-type amount columns that follow are
        ''' each single columns in this row. One row therefore holds one value for each of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceItemTaxTypeID_DocumentColumn() As Global.System.Data.DataColumn
            Get
                ' Holds a single tax type ID per row. Rows with several tax types have to be split
                ' across rows or handled outside this table.
                Return Me.columnAcEInvoiceItemTaxTypeID_Document
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDocumentTaxAmountPerTaxTypeColumn() As Global.System.Data.DataColumn
            Get
                ' The tax amount for the tax type is a stored figure, not worked out from the
                ' taxable amount below it.
                Return Me.columnEInvoiceDocumentTaxAmountPerTaxType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Total taxable amount for the tax type. With a taxable amount of 1000, the tax
                ' amount column keeps whatever was written into it.
                Return Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDocumentTaxExemptionDetailsColumn() As Global.System.Data.DataColumn
            Get
                ' Exemption details are stored as given and are not tied to the exempted amount
                ' that follows.
                Return Me.columnEInvoiceDocumentTaxExemptionDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDocumentAmountExemptedFromTaxColumn() As Global.System.Data.DataColumn
            Get
                ' The exempted amount is stored apart from the taxable amount. Setting it to 200
                ' does not lower the taxable figure.
                Return Me.columnEInvoiceDocumentAmountExemptedFromTax
            End Get
        End Property
        
        ''' <summary>
        ''' The totals from here through the rounding amount are each a separate stored column.
        ''' Nothing in these accessors recomputes one total from another or checks that they agree.
        ''' For example, changing EInvoiceTotalTaxAmount in a row leaves EInvoiceTotalIncludingTax
        ''' and EInvoiceTotalPayableAmount as they were, so any code that edits one total has to
        ''' update the dependent ones itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalExcludingTaxColumn() As Global.System.Data.DataColumn
            Get
                ' To total a column across rows, use DataTable.Compute with an expression such as
                ' Sum of EInvoiceTotalExcludingTaxColumn.ColumnName. Compute returns DBNull when
                ' no row matches the filter.
                Return Me.columnEInvoiceTotalExcludingTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalIncludingTaxColumn() As Global.System.Data.DataColumn
            Get
                ' Total including tax. Nothing here keeps it equal to the excluding-tax total plus
                ' the tax total.
                Return Me.columnEInvoiceTotalIncludingTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalNetAmountColumn() As Global.System.Data.DataColumn
            Get
                ' With a net amount of 100 and a discount of 10 stored in the row, the net column
                ' still reads 100, since nothing here subtracts one from the other.
                Return Me.columnEInvoiceTotalNetAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalDiscountValueColumn() As Global.System.Data.DataColumn
            Get
                ' The total discount value is stored as written. It is not summed from any line
                ' items here.
                Return Me.columnEInvoiceTotalDiscountValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalFeeChargeAmountColumn() As Global.System.Data.DataColumn
            Get
                ' Total fee or charge amount, kept in its own column.
                Return Me.columnEInvoiceTotalFeeChargeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                ' Total tax amount. Its link to the other totals is covered in the summary above.
                Return Me.columnEInvoiceTotalTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTotalPayableAmountColumn() As Global.System.Data.DataColumn
            Get
                ' Total payable amount. Code that changes it must also rewrite any total that
                ' depends on it, since nothing here recomputes them.
                Return Me.columnEInvoiceTotalPayableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRoundingAmountColumn() As Global.System.Data.DataColumn
            Get
                ' The rounding amount is stored, not derived. A payable of 100.02 does not produce
                ' a rounding value here.
                Return Me.columnEInvoiceRoundingAmount
            End Get
        End Property
        
        ''' <summary>
        ''' The payment mode, bank account number, payment terms and pre-payment columns are
        ''' independent of the credit-term columns above. For example, a change to TermDays does not
        ''' alter EInvoicePaymentTerms.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoicePaymentModeIDColumn() As Global.System.Data.DataColumn
            Get
                ' The payment mode is held as an ID column. Nothing checks it against the bank
                ' account number.
                Return Me.columnAcEInvoicePaymentModeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceSupplierBankAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                ' The supplier bank account number is stored as given. The accessor does no format
                ' check.
                Return Me.columnEInvoiceSupplierBankAccountNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoicePaymentTermsColumn() As Global.System.Data.DataColumn
            Get
                ' The payment terms column holds a value apart from TermDays, and either can
                ' change without the other.
                Return Me.columnEInvoicePaymentTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoicePrePaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                ' The pre-payment amount is stored apart from the payable total. A pre-payment of
                ' 50 does not reduce the payable figure here.
                Return Me.columnEInvoicePrePaymentAmount
            End Get
        End Property
        
        ''' <summary>
        ''' EInvoicePrePaymentDate and EInvoicePrePaymentDateTime are also independent columns.
        ''' Neither one is derived from the other here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoicePrePaymentDateColumn() As Global.System.Data.DataColumn
            Get
                ' Pre-payment date. If the column holds DateTime values, any time part assigned is
                ' kept.
                Return Me.columnEInvoicePrePaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoicePrePaymentDateTimeColumn() As Global.System.Data.DataColumn
            Get
                ' Pre-payment date-time. Like the invoice date pair, it is kept apart from its
                ' date column.
                Return Me.columnEInvoicePrePaymentDateTime
            End Get
        End Property
        
    End Class
    
End Class

' Exposes each column of one company system-settings table as a read-only DataColumn property. The
' table class is nested in a DataSet subclass and derives from TypedTableBase of
' AcCompanySystemSettingRow, so it can be enumerated as typed rows with LINQ. Every property just
' returns the DataColumn held in its matching column field, so none keeps state or needs a call
' order. Callers use these objects to index rows, build filter and sort text from ColumnName,
' recognise columns in change events and bind controls. Option Strict Off allows implicit
' narrowing and late binding here, while Option Explicit On still demands declared variables.
Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCompanySystemSettingRow)
        
        ''' <summary>
        ''' Starts a run of eight description columns for stock lookups: Brand, Category, Group,
        ''' Color, Size and three UDGroup entries. Indexing a row with the returned object, as
        ''' row(AcStockBrandDescColumn), finds the column without a name lookup. It keeps working if
        ''' ColumnName is later renamed, whereas a literal name string would then fail at run time.
        ''' The column must belong to the row's own table, so passing it to a row of a different
        ''' table throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandDescColumn() As Global.System.Data.DataColumn
            Get
                ' Returns whatever DataColumn the field holds at the moment of the call. While the
                ' field is unchanged, repeated reads yield one shared object and reference tests
                ' work. For example, in a ColumnChanged handler, If e.Column Is
                ' table.AcStockBrandDescColumn Then is true only for edits to this column.
                Return Me.columnAcStockBrandDesc
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter take expression text rather than column objects,
        ''' so filters are built from AcStockCategoryDescColumn.ColumnName. A value such as Men's
        ''' must be written as 'Men''s' with the inner quote doubled. A lone single quote ends the
        ''' literal, and the expression then fails to parse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryDesc
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView sorts by text as well, for example AcStockGroupDescColumn.ColumnName &amp; "
        ''' DESC". The view reorders what it presents, while the rows keep their positions in the
        ''' table's Rows collection, so an index taken from the view does not address the same row
        ''' in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupDesc
            End Get
        End Property
        
        ''' <summary>
        ''' The property is ReadOnly only as a reference: the returned DataColumn can still have its
        ''' Caption, DefaultValue or AllowDBNull changed. Such a change applies to this column for
        ''' every row of the table and for every control bound to it, not just for the caller that
        ''' made it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorDesc
            End Get
        End Property
        
        ''' <summary>
        ''' When a row stores DBNull here, row(AcStockSizeDescColumn) returns DBNull.Value, and
        ''' converting that to String throws InvalidCastException. With Option Strict Off such a
        ''' conversion is written implicitly and fails only at run time. Testing
        ''' row.IsNull(AcStockSizeDescColumn) first avoids the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeDesc
            End Get
        End Property
        
        ''' <summary>
        ''' The three UDGroup description columns are separate members rather than an indexed set.
        ''' Code that treats groups 1 to 3 alike must map each number to its own property, or else
        ''' fall back on name strings and lose the compile-time check these accessors give.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2Desc
            End Get
        End Property
        
        ''' <summary>
        ''' UDGroup2 and UDGroup3 accessors differ only in their digit. Swapping them still compiles
        ''' and simply reads the other column, so a test that sets distinct values in all three
        ''' UDGroup columns is the way to catch a mix-up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property
        
        ''' <summary>
        ''' AcLocationDescColumn and AcLocationIDColumn are independent columns, and nothing in
        ''' these accessors ties one to the other. Assigning a new location ID to a row leaves the
        ''' description holding its previous text until the caller assigns it as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AcLocationIDColumn.ReadOnly to True through this accessor makes later
        ''' assignments to that column on existing rows throw ReadOnlyException. Because the column
        ''' object is shared, the flag affects every caller that edits the table, not just the one
        ''' that set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        ''' <summary>
        ''' row(GovernmentTaxColumn, DataRowVersion.Original) gives the value as of the last
        ''' AcceptChanges, so comparing it with the current value reveals an edit. A freshly added
        ''' row has no Original version, and that read throws VersionNotFoundException. Check
        ''' row.HasVersion(DataRowVersion.Original) first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GovernmentTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGovernmentTax
            End Get
        End Property
        
        ''' <summary>
        ''' Totals across rows can be taken with table.Compute("Sum(" &amp;
        ''' ServiceTaxColumn.ColumnName &amp; ")", "") when the column holds numbers. Aggregates
        ''' skip DBNull, so rows holding 6 and DBNull sum to 6. The result is also DBNull when every
        ''' row is null, so test it before converting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceTax
            End Get
        End Property
        
        ''' <summary>
        ''' SmartSQLPostingActionColumn and SmartSQLPostingMethodColumn are read separately, so take
        ''' both from the same row object. Reading either value from a row whose RowState is Deleted
        ''' throws DeletedRowInaccessibleException unless DataRowVersion.Original is passed
        ''' explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SmartSQLPostingActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartSQLPostingAction
            End Get
        End Property
        
        ''' <summary>
        ''' row(SmartSQLPostingMethodColumn, DataRowVersion.Proposed) exists only between BeginEdit
        ''' and EndEdit. Outside an edit, the proposed version is absent and the read throws, so
        ''' guard it with row.HasVersion(DataRowVersion.Proposed).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SmartSQLPostingMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartSQLPostingMethod
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockMatrixFormatIDColumn pairs by name with AcStockMatrixFormatDescColumn, declared
        ''' after the IsStockDescription1Include columns. The table keeps no link between the two,
        ''' so code that changes the ID is responsible for refreshing the description in the same
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockMatrixFormatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockMatrixFormatID
            End Get
        End Property
        
        ''' <summary>
        ''' In filter text built from AcCostingMethodIDColumn.ColumnName, numeric literals are
        ''' written without quotes and text literals inside single quotes. The literal has to suit
        ''' the column's DataType, since the expression compares against the stored values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostingMethodID
            End Get
        End Property
        
        ''' <summary>
        ''' Nine IsStockDescription1Include columns follow, one per suffix: Brand, Group, Category,
        ''' Color, Size, UDGroup1, UDGroup2, UDGroup3 and StockArticleNo. Each is read through its
        ''' own accessor, and none of them returns the set as a whole, so code that needs all nine
        ''' reads each in turn from the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeBrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeGroup
            End Get
        End Property
        
        ''' <summary>
        ''' A ColumnChanging handler can test e.Column Is IsStockDescription1IncludeCategoryColumn
        ''' and inspect e.ProposedValue. Throwing from the handler stops the proposed value from
        ''' being stored, and the row keeps its earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeColor
            End Get
        End Property
        
        ''' <summary>
        ''' The order of these include accessors (Brand, Group, Category, and so on) differs from
        ''' the order of the description accessors at the top (Brand, Category, Group). Pair them by
        ''' suffix, not by position, when matching an include column to its description column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeUDGroup1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeUDGroup1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeUDGroup2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeUDGroup2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeUDGroup3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeUDGroup3
            End Get
        End Property
        
        ''' <summary>
        ''' The other eight include columns carry suffixes that echo the eight description columns
        ''' at the top. StockArticleNo matches none of those description accessors by name, so a
        ''' suffix-based pairing routine has no description column to map it to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockDescription1IncludeStockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockDescription1IncludeStockArticleNo
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockMatrixFormatDescColumn is the name partner of AcStockMatrixFormatIDColumn.
        ''' Setting a Caption on it, rather than renaming ColumnName, changes grid headings without
        ''' breaking filter or sort text already built from the name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockMatrixFormatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockMatrixFormatDesc
            End Get
        End Property
        
        ''' <summary>
        ''' AcCostingMethodDescColumn and AcCostingMethodIDColumn are separate columns. A filter on
        ''' the description matches text only, so two methods sharing a description would both be
        ''' returned, while filtering on the ID column targets one value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostingMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostingMethodDesc
            End Get
        End Property
        
        ''' <summary>
        ''' To bind a control, pass IsStockAutoGenerateBarcodeColumn.ColumnName as the data member,
        ''' as in DataBindings.Add(propertyName, table,
        ''' IsStockAutoGenerateBarcodeColumn.ColumnName). This keeps the binding in step with the
        ''' column name instead of repeating it as a literal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStockAutoGenerateBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStockAutoGenerateBarcode
            End Get
        End Property
        
        ''' <summary>
        ''' The account columns come in number and description pairs, here for trade debtor and
        ''' creditor control. Declaration order of these properties has no bearing on a column's
        ''' Ordinal, so positional access such as row(0) cannot be inferred from where a property
        ''' sits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeDebtorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeDebtorControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeCreditorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeCreditorControl
            End Get
        End Property
        
        ''' <summary>
        ''' AccountDescTradeDebtorControlColumn and AccountDescTradeCreditorControlColumn are the
        ''' description halves of the two control-account numbers above. Nothing here keeps a number
        ''' and its description consistent, so both must be assigned together when one changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeDebtorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTradeDebtorControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeCreditorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTradeCreditorControl
            End Get
        End Property
        
        ''' <summary>
        ''' The department and job columns are declared as both IDs first, then both descriptions. A
        ''' caller copying settings between rows should copy each ID with its description, or the
        ''' copied row can pair one ID with another's text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
            End Get
        End Property
        
        ''' <summary>
        ''' Department and job descriptions are plain columns with no lookup behind them in these
        ''' accessors. Reading one for a row returns only what was stored in that row, so stale text
        ''' stays until something writes the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Four GST setting columns follow: IsEnableGst, GstEffectiveDate, IsGSTInclusive and
        ''' GstFillingFrequency, with mixed Gst and GST casing. Call the accessors by their exact
        ''' spelling here; filter text built from ColumnName carries whatever the column's name is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableGstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableGst
            End Get
        End Property
        
        ''' <summary>
        ''' When filter text compares GstEffectiveDateColumn with a date, the literal is enclosed in
        ''' # signs and parsed with invariant culture. Build it in a format that culture reads
        ''' rather than with the machine's local date format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GstEffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGstEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGSTInclusive
            End Get
        End Property
        
        ''' <summary>
        ''' GstFillingFrequencyColumn is spelled with a double l. Code that builds names by hand
        ''' instead of reading ColumnName must use that spelling exactly, or the name lookup finds
        ''' no column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GstFillingFrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGstFillingFrequency
            End Get
        End Property
        
        ''' <summary>
        ''' This begins fifteen account-number columns. table.GetChanges(DataRowState.Modified)
        ''' returns only edited rows, and comparing the Original and Current versions of each
        ''' account column in those rows shows which mapping a user actually changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSalesReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSalesDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoServiceChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoServiceCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoBankChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoBankCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoPurchaseReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoPurchaseReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoPurchaseTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoPurchaseTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoPurchaseDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoPurchaseDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoRoundCentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoRoundCent
            End Get
        End Property
        
        ''' <summary>
        ''' Among the account-number accessors, GainOnExchange comes twelfth, LossOnExchange
        ''' thirteenth and OtherBalance fourteenth. Among the description accessors, OtherBalance
        ''' comes twelfth, before GainOnExchange and LossOnExchange. Matching the two runs by
        ''' position therefore pairs account number twelve, GainOnExchange, with the OtherBalance
        ''' description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGainOnExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGainOnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoLossOnExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoLossOnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoOtherBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoOtherBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoSalesCashCollectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoSalesCashCollect
            End Get
        End Property
        
        ''' <summary>
        ''' The fifteen AccountDesc accessors mirror the AccountNo suffixes one to one, from Sales
        ''' through SalesCashCollect, so each description column has exactly one number column with
        ''' the same suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSalesReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSalesDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescServiceChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescServiceCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescBankChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescBankCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescPurchaseReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescPurchaseReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescPurchaseTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescPurchaseTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescPurchaseDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescPurchaseDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescRoundCentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescRoundCent
            End Get
        End Property
        
        ''' <summary>
        ''' AccountDescOtherBalanceColumn sits before the gain and loss descriptions, while
        ''' AccountNoOtherBalanceColumn sits after them. Code that walks both lists in step has to
        ''' look up the partner by suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescOtherBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescOtherBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescGainOnExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescGainOnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescLossOnExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescLossOnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescSalesCashCollectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescSalesCashCollect
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockGLPostingIDColumn and AcStockGLPostingDescColumn form another ID and description
        ''' pair kept as separate columns. A row can hold an ID with an empty or DBNull description,
        ''' so readers check IsNull on each column independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGLPostingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGLPostingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGLPostingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGLPostingDesc
            End Get
        End Property
        
        ''' <summary>
        ''' AccountNoServiceChargeGSTColumn and AccountDescServiceChargeGSTColumn are declared side
        ''' by side, unlike the earlier account runs that list all numbers before all descriptions.
        ''' Code that assumes one layout will misread the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoServiceChargeGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoServiceChargeGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescServiceChargeGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescServiceChargeGST
            End Get
        End Property
        
        ''' <summary>
        ''' AccountNoGSTDepositColumn is separated from its partner AccountDescGSTDepositColumn by
        ''' the four AcTaxID columns. Search by the GSTDeposit suffix rather than by adjacency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTDepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTDeposit
            End Get
        End Property
        
        ''' <summary>
        ''' Four tax ID columns follow: supply and purchase, each at standard rate and zero rate.
        ''' They are independent columns, so a caller configuring tax IDs assigns each of the four
        ''' separately, and leaving one unset keeps that column's existing value or DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDSupplyStandardRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDSupplyStandardRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDSupplyZeroRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDSupplyZeroRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDPurchaseStandardRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDPurchaseStandardRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDPurchaseZeroRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDPurchaseZeroRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescGSTDepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescGSTDeposit
            End Get
        End Property
        
        ''' <summary>
        ''' The GST input and output control columns list both account numbers first, then both
        ''' descriptions. Editing a number through row(AccountNoGSTInputControlColumn) does not
        ''' touch AccountDescGSTInputControlColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTInputControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTInputControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTOutputControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTOutputControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescGSTInputControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescGSTInputControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescGSTOutputControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescGSTOutputControl
            End Get
        End Property
        
        ''' <summary>
        ''' The bad-debt accounts span three numbers (debtor control, creditor control and the
        ''' bad-debt account itself), then three descriptions in the same order. Within this group,
        ''' position does line up between the two halves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeDebtorBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeDebtorBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeCreditorBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeCreditorBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoBadDebtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoBadDebt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeDebtorBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTradeDebtorBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeCreditorBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTradeCreditorBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescBadDebtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescBadDebt
            End Get
        End Property
        
        ''' <summary>
        ''' AccountNoGSTInputBadDebtControlColumn and AccountNoGSTOutputBadDebtControlColumn sit
        ''' alongside the GST receivable and payable number columns. Each is read and written on its
        ''' own, and filtering or sorting by any of them again goes through its ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTInputBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTInputBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTOutputBadDebtControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTOutputBadDebtControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTReceivableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTReceivable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTPayableColumn() As Global.System.Data.DataColumn
            Get
                ' Assigning through row(AccountNoGSTPayableColumn) on an Unchanged row moves its
                ' RowState to Modified. Wrapping several assignments in BeginEdit and EndEdit
                ' defers change validation until EndEdit, and CancelEdit instead restores every
                ' value set since BeginEdit.
                Return Me.columnAccountNoGSTPayable
            End Get
        End Property
        
    End Class
    
End Class

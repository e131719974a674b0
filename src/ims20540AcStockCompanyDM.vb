' Defines a typed DataSet that nests the typed table Acvw_AcStockCompany, whose columns cover
' stock identifiers, descriptions, five price levels, tax, costing and unit-of-measure references,
' alert and reorder levels, posting account numbers and audit fields. The table can be built in
' three ways. The public constructor names it and runs InitClass inside BeginInit/EndInit. The
' Friend constructor copies table-level settings from an existing DataTable. The serialization
' constructor restores the table from serialized data and then runs InitVars. Every other member
' is a read-only accessor that hands back one DataColumn, so callers can index rows, handle events
' and build filters with column objects instead of literal name strings.
Partial Public Class ims20540AcStockCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcStockCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcStockCompanyRow)
        
        ''' <summary>
        ''' Builds a new table under a fixed name, so every instance made this way reports the same
        ''' TableName whatever DataSet it later joins. DebuggerNonUserCode makes the debugger step
        ''' over this body when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The parameterless DataTable constructor leaves the table with no name, columns or
            ' rows. The lines after it supply the name and call InitClass.
            MyBase.New
            ' The name must be set before the table joins a DataSet, because DataSet.Tables looks
            ' tables up by TableName and WriteXml uses it as the element name for each row.
            ' Changing this string breaks lookups such as ds.Tables("Acvw_AcStockCompany") and
            ' makes XML already saved under the old name unreadable into this table.
            Me.TableName = "Acvw_AcStockCompany"
            ' BeginInit and EndInit bracket InitClass so the DataTable defers finishing column
            ' expressions and constraints until everything is added. EndInit is what completes
            ' that work, so it must run after InitClass and must not be skipped.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another DataTable. Columns and rows are not
        ''' copied, and unlike the other two constructors this one calls neither InitClass nor
        ''' InitVars. The source must belong to a DataSet, because table.DataSet is read below
        ''' without a check, and a standalone table raises NullReferenceException there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The base constructor leaves the table nameless. The name is then taken from the
            ' source table, so an instance made this way can carry a name other than
            ' Acvw_AcStockCompany.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its DataSet's value. When the
            ' two match, the property is left unset, so this table keeps following whichever
            ' DataSet it is later added to. Example: source False and DataSet False, nothing is
            ' copied; source True and DataSet False, True is copied and stays fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, so two distinct
            ' CultureInfo instances for the same culture count as equal. As with CaseSensitive, a
            ' locale that matches is left unset so it keeps following the DataSet.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule. A table whose namespace is never set reports its
            ' DataSet's namespace, so copying a matching value would only pin it needlessly.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison, because neither falls back
            ' to a DataSet-level value. MinimumCapacity only presizes row storage and puts no
            ' upper limit on the row count.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runs when a serialized DataSet or DataTable is read back, for example through
        ''' BinaryFormatter. The base constructor rebuilds columns and rows from info, so only
        ''' InitVars runs afterwards and InitClass is not called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' InitVars has to follow MyBase.New, because the columns read from info are not in the
            ' table until the base constructor returns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the stored DataColumn reference itself. Passing it to the
        ''' row indexer, as in row(table.AcStockCompanyIDColumn), skips the by-name search that
        ''' row("AcStockCompanyID") performs, and it keeps working if ColumnName is later changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' ReadOnly stops callers from swapping in another column, but the DataColumn returned is
        ''' still mutable. Setting its AllowDBNull, DefaultValue, Caption or ColumnName changes this
        ''' table's schema for every piece of code that uses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' A column reference works only while the column is in Columns. After Columns.Remove, this
        ''' property still returns the same object, now with Table set to Nothing, and using it with
        ''' a row of this table raises ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        ''' <summary>
        ''' Its text partner is AcStockUOMDescColumn further down. The two are separate columns, so
        ''' assigning one in a row leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.RowFilter and DataTable.Select take column names, not column objects. Building
        ''' the expression from StockDescription1Column.ColumnName rather than a typed literal keeps
        ''' such filters in step if the name changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        ''' <summary>
        ''' String comparisons in Select and RowFilter expressions use this table's CaseSensitive
        ''' and Locale, the settings the Friend constructor may copy. A LIKE filter on a description
        ''' column can therefore match differently in tables built by different constructors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription2
            End Get
        End Property
        
        ''' <summary>
        ''' Check row.IsNull(column) before reading numeric columns such as this rate. The indexer
        ''' returns DBNull.Value for a null field, and converting that straight to Decimal or Double
        ''' throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockGovernmentTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockGovernmentTaxRate
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.MaxLength is -1 when no limit is set. When a limit is set, assigning a longer
        ''' string to this column throws ArgumentException rather than truncating the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockNotes
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.DataType cannot be changed once the table holds data, so
        ''' StockUOMRateColumn.DataType reliably tells which type the indexer returns for this rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockUOMRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockUOMRate
            End Get
        End Property
        
        ''' <summary>
        ''' Compute, as in table.Compute("Sum(StockCost)", filter), also takes column names.
        ''' Aggregates skip DBNull fields, so summing over rows whose StockCost is all null returns
        ''' DBNull.Value rather than zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCost
            End Get
        End Property
        
        ''' <summary>
        ''' StockPrice1 to StockPrice5 are five independent columns with no indexed access. Code
        ''' that works by price level has to map the level number to the property, for example level
        ''' 3 to StockPrice3Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice1
            End Get
        End Property
        
        ''' <summary>
        ''' StockPrice2, StockPrice3 and StockPrice4 each have their own IsGSTInclusive column at
        ''' the end of the table, while StockPrice5 has none here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice2
            End Get
        End Property
        
        ''' <summary>
        ''' Column objects also work with a DataRowVersion. row(StockPrice3Column,
        ''' DataRowVersion.Original) gives the value from before the pending edit, while the plain
        ''' indexer gives the current one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice3
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnChanging and ColumnChanged report the affected column through e.Column. A handler
        ''' can test e.Column Is table.StockPrice4Column by reference instead of comparing names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice4
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Sort also takes the name string. In an ascending sort on this column, rows
        ''' holding DBNull come before every non-null price.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice5
            End Get
        End Property
        
        ''' <summary>
        ''' GetParentRow and GetChildRows take a DataRelation, not a column. Moving from this ID to
        ''' a costing-method row therefore needs a relation on the DataSet; the column alone does
        ''' not provide one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostingMethodID
            End Get
        End Property
        
        ''' <summary>
        ''' Select on a barcode scans every row unless a DataView index or primary key covers the
        ''' column. Rows.Find works only on primary key columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
            End Get
        End Property
        
        ''' <summary>
        ''' The brand, category, group, color and size ID columns from here on each have a Desc
        ''' column later in the table, AcStockBrandDescColumn for this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandID
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges filters by row state, not by column. To find rows whose category changed,
        ''' compare row(AcStockCategoryIDColumn, DataRowVersion.Original) with the current value on
        ''' each Modified row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation can be built straight from column objects such as this one. Parent and
        ''' child columns must share the same DataType, or the DataRelation constructor throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeID
            End Get
        End Property
        
        ''' <summary>
        ''' UDGroup1, 2 and 3 are separate ID columns, each with a Desc partner further down. No
        ''' accessor takes a group number, so code handling all three must name each property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3ID
            End Get
        End Property
        
        ''' <summary>
        ''' Flag columns still come back from the row indexer as Object. CBool on a DBNull field
        ''' throws InvalidCastException, so check IsNull unless the column's AllowDBNull is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsNotAllowDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsNotAllowDiscount
            End Get
        End Property
        
        ''' <summary>
        ''' A filter such as StockIsActive = True works in Select or RowFilter against a Boolean
        ''' column. Rows whose flag is DBNull match neither = True nor = False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsOpenPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsOpenPrice
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.DefaultValue, if set on a flag like this, fills rows created through NewRow.
        ''' Rows loaded from a source keep what the source supplies, including DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsWeightItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsWeightItem
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges reverts every column of a row, so audit columns such as CreateBy and
        ''' EditBy return to their original values along with the edited fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        ''' <summary>
        ''' StockArticleNo, StockBarcode and StockISBN are separate columns. A lookup meant to match
        ''' any of the three needs an OR over all of them in the filter expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockArticleNo
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four price alert values has an IsEnable column further down,
        ''' IsEnablePriceSellAlertLevelMinColumn for this one. Value and switch are stored in
        ''' separate columns, so either can be set without the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceSellAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceSellAlertLevelMinValue
            End Get
        End Property
        
        ''' <summary>
        ''' A ColumnChanging handler can compare e.ProposedValue for this column with
        ''' row(PriceSellAlertLevelMinValueColumn) before the value is stored. Calling
        ''' e.Row.SetColumnError there marks the row without rejecting the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceSellAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceSellAlertLevelMaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PricePurchaseAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricePurchaseAlertLevelMinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PricePurchaseAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricePurchaseAlertLevelMaxValue
            End Get
        End Property
        
        ''' <summary>
        ''' QuantityAlertLevelOnSell and QuantityAlertLevelOnPurchase each have an IsEnable column
        ''' further down. QuantityMinimumLevel, QuantityMaximumLevel, QuantityReorderLevel,
        ''' QuantityReoderDefaultValue and QuantityNormalLevel have none in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityAlertLevelOnSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityAlertLevelOnSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityAlertLevelOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityAlertLevelOnPurchase
            End Get
        End Property
        
        ''' <summary>
        ''' Filter expressions can compare two columns of one row, as in QuantityMinimumLevel &gt;
        ''' StockBalanceQuantity. A row where either field is DBNull does not match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityMinimumLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityMinimumLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityMaximumLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityMaximumLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityReorderLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityReorderLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityReoderDefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityReoderDefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityNormalLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityNormalLevel
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the six IsEnable columns here shares its name stem with an alert column above,
        ''' this one with PriceSellAlertLevelMinValueColumn. Changing either ColumnName breaks
        ''' string-built filters that use both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePriceSellAlertLevelMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePriceSellAlertLevelMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePriceSellAlertLevelMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePriceSellAlertLevelMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePricePurchaseAlertLevelMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePricePurchaseAlertLevelMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePricePurchaseAlertLevelMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePricePurchaseAlertLevelMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableQuantityAlertLevelOnSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableQuantityAlertLevelOnSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableQuantityAlertLevelOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableQuantityAlertLevelOnPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsAutoBOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsAutoBOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsConsignInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsConsignIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockISBN
            End Get
        End Property
        
        ''' <summary>
        ''' Its text partner is AcStockUOMDescBaseColumn. The word order differs (UOMIDBaseID
        ''' against UOMDescBase), so searching for one name does not find the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDBaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDBaseID
            End Get
        End Property
        
        ''' <summary>
        ''' AcTaxIDSupply and AcTaxIDPurchase each have a Desc column further down, named
        ''' AcTaxDescSupply and AcTaxDescPurchase, again with the words in a different order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDSupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDSupply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxIDPurchase
            End Get
        End Property
        
        ''' <summary>
        ''' This is the only GST-inclusive flag without a price number in its name. The numbered
        ''' flags for StockPrice2 to StockPrice4 are declared at the end of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsGSTInclusive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableServiceChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableServiceCharge
            End Get
        End Property
        
        ''' <summary>
        ''' A column's Ordinal comes from the order in which columns were added to the table, not
        ''' from the order of these properties. Code that reads fields by position must use
        ''' Column.Ordinal rather than counting properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        ''' <summary>
        ''' The Desc columns from here on hold text for IDs declared earlier. A list control can
        ''' bind DisplayMember to a Desc ColumnName and ValueMember to the matching ID ColumnName,
        ''' showing the text while keeping the key.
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
        Public ReadOnly Property AcStockUOMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDescBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostingMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostingMethodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxDescSupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxDescSupply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxDescPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxDescPurchase
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockGLPostingID has its Desc column right after it. The four AccountNo columns and
        ''' four AccountDesc columns that follow form matching pairs for Sales, SalesReturn,
        ''' Purchase and PurchaseReturn.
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
        
        ''' <summary>
        ''' StockRootUomCost and StockRootUomRate sit apart from StockCost and StockUOMRate near the
        ''' top. A DataColumn whose Expression is set becomes computed and read-only, which can be
        ''' checked on these columns before writing to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockRootUomCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockRootUomCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockRootUomRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockRootUomRate
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet.Merge matches columns by ColumnName. With the default MissingSchemaAction, a
        ''' quantity column renamed in only one schema arrives as an extra column instead of filling
        ''' this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBalanceQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBalanceQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockReferenceCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockReferenceCost
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockTypeID has no Desc column in this table, unlike most other ID columns here, so
        ''' its text cannot be read from a row of this table alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockTypeID
            End Get
        End Property
        
        ''' <summary>
        ''' Code mapping price level n to its inclusive flag must handle levels 1 and 5 separately.
        ''' For n = 3 it takes StockPrice3IsGSTInclusiveColumn, but no numbered flag property exists
        ''' for n = 1 or n = 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice2IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice2IsGSTInclusive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice3IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice3IsGSTInclusive
            End Get
        End Property
        
        ''' <summary>
        ''' The Columns collection inherited from DataTable still lists every column, including any
        ''' added at runtime through Columns.Add that has no typed property like this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPrice4IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPrice4IsGSTInclusive
            End Get
        End Property
        
    End Class
    
End Class

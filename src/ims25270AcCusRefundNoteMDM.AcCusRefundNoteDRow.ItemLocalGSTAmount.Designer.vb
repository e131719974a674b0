Option Strict Off
Option Explicit On

Partial Public Class ims25270AcCusRefundNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusRefundNoteDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTAmount() As Decimal
            Get
                ' This getter has no Try, unlike the stock and description columns below. A DBNull
                ' here escapes as a plain InvalidCastException rather than a
                ' StrongTypingException, so callers must treat the seven ItemLocal amounts as
                ' always filled.
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalGSTAmountColumn),Decimal)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events and applies the column's constraints. Between BeginEdit and
                ' EndEdit the value stays a proposed value. CancelEdit drops it.
                Me(Me.tableAcCusRefundNoteD.ItemLocalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotalWithGST() As Decimal
            Get
                ' The indexer without a version reads the Default version. That is the proposed
                ' value while the row is being edited, and the current value otherwise. Reading
                ' right after a set inside BeginEdit therefore returns the new amount.
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.ItemLocalGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.ItemLocalGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmountWithGST() As Decimal
            Get
                ' The discount amounts follow the same rule as the gross totals: both the with-GST
                ' and without-GST forms must be filled before they are read.
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.ItemLocalDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.ItemLocalDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPriceWithGST() As Decimal
            Get
                ' The total price pair is unguarded, like every other ItemLocal amount. No getter
                ' in this row turns a DBNull amount into 0.
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.ItemLocalTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusRefundNoteD.ItemLocalTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.ItemLocalTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoItem() As String
            Get
                ' This account number getter has no guard, like the amounts. An empty database
                ' value must arrive as a string, not DBNull, or this cast throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcCusRefundNoteD.AccountNoItemColumn),String)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AccountNoItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGST() As String
            Get
                ' The GST account number is unguarded, the same as AccountNoItem. Both must be
                ' present before either is read.
                Return CType(Me(Me.tableAcCusRefundNoteD.AccountNoGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AccountNoGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescItem() As String
            Get
                ' The account description columns have no Try either. Code that reads them must
                ' not leave them as DBNull, although the stock descriptions below may be.
                Return CType(Me(Me.tableAcCusRefundNoteD.AccountDescItemColumn),String)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AccountDescItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGST() As String
            Get
                ' The GST account description has the same rule as AccountDescItem. A DBNull here
                ' throws InvalidCastException.
                Return CType(Me(Me.tableAcCusRefundNoteD.AccountDescGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AccountDescGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    ' The nullable columns follow this pattern. A DBNull makes CType fail, and the
                    ' Catch turns that failure into a StrongTypingException that names the column,
                    ' with the InvalidCastException kept as InnerException. Call IsNull on the row
                    ' before reading when the column may be empty.
                    Return CType(Me(Me.tableAcCusRefundNoteD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull, whatever actually made the cast fail. Look
                    ' at InnerException for the real conversion error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter never throws a StrongTypingException; only the getter is guarded.
                ' Because the property is typed String, DBNull cannot be passed here. Assign
                ' DBNull.Value through the row indexer to empty the column.
                Me(Me.tableAcCusRefundNoteD.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Try 
                    ' StockUOMRate is the only guarded Decimal in this row. Reading it when it
                    ' holds DBNull throws a StrongTypingException reading "The value for column
                    ' 'StockUOMRate' in table 'AcCusRefundNoteD' is DBNull.", not 0.
                    Return CType(Me(Me.tableAcCusRefundNoteD.StockUOMRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                ' The property is typed Decimal, so assigning Nothing stores 0, not DBNull. To
                ' clear the column, assign DBNull.Value through the row indexer instead.
                Me(Me.tableAcCusRefundNoteD.StockUOMRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    ' On a row whose RowState is Deleted, the indexer throws
                    ' DeletedRowInaccessibleException before any cast. The Try below catches only
                    ' InvalidCastException, so that error passes through unchanged.
                    Return CType(Me(Me.tableAcCusRefundNoteD.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                Try 
                    ' The stock ID and description getters from here to AcStockUDGroup3Desc are
                    ' all guarded. Any of them may be DBNull on a line, and each read needs an
                    ' IsNull check or a handler for StrongTypingException.
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockBrandIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockSizeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUDGroup1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUDGroup2IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2ID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUDGroup2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUDGroup3IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3ID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUDGroup3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.StockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockArticleNo' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.StockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.StockISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockISBN' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.StockISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDBaseID() As String
            Get
                Try 
                    ' Of the unit-of-measure columns, only StockUOMRate is a Decimal.
                    ' AcStockUOMIDBaseID, AcStockUOMDesc and AcStockUOMDescBase are strings and
                    ' may be DBNull independently of the rate.
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUOMIDBaseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDBaseID' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUOMIDBaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUOMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDescBase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUOMDescBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDescBase' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUOMDescBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockBrandDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockCategoryDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockColorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two constants. The run-time text is the same as
                    ' in the single-line messages, but a source search for the whole sentence
                    ' misses it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcCusRefundNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split the same way as for AcStockUDGroup1Desc, so a search
                    ' for the full text will not reach this line.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcCusRefundNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcStockUDGroup3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two constants, as in the other UDGroup
                    ' description columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'AcCusRefundNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                ' Unlike AcAccountJobDesc, the job ID has no Try. A DBNull here surfaces as a raw
                ' InvalidCastException, so the ID is expected to be set even when its description
                ' is empty.
                Return CType(Me(Me.tableAcCusRefundNoteD.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                ' The department ID has the same asymmetry. It has no guard, while
                ' AcAccountDepartmentDesc below is wrapped. A DBNull here gives
                ' InvalidCastException, not StrongTypingException.
                Return CType(Me(Me.tableAcCusRefundNoteD.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Try 
                    ' The job description is nullable even though AcAccountJobID is not. Reading
                    ' it on a line without a description throws StrongTypingException.
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcAccountJobDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountJobDesc' in table 'AcCusRefundNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusRefundNoteD.AcAccountDepartmentDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two constants mid-word, so a search of the
                    ' source for the full message text will not find this line. At run time the
                    ' text matches the single-line form used for the other columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountDepartmentDesc' in table 'AcCusRefundNoteD' is DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusRefundNoteD.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

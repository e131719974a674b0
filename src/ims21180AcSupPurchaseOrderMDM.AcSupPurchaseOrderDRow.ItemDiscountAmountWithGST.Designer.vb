Option Strict Off
Option Explicit On

Partial Public Class ims21180AcSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupPurchaseOrderD As AcSupPurchaseOrderDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmountWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmountWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.ItemLocalTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.ItemLocalTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoItem() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AccountNoItemColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AccountNoItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGST() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AccountNoGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AccountNoGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescItem() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderD.AccountDescItemColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AccountDescItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AccountDescGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGST' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AccountDescGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.StockUOMRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StockUOMRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockBrandIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockSizeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockSizeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup2IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2ID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup3IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3ID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.StockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockArticleNo' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.StockISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockISBN' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.StockISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDBaseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUOMIDBaseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDBaseID' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUOMIDBaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUOMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDesc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDescBase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUOMDescBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMDescBase' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUOMDescBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockBrandDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandDesc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockCategoryDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupDesc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockColorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorDesc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcSupPurchaseOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderD.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

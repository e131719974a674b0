Option Strict Off
Option Explicit On

Partial Public Class ims21100AcStockMatrixMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockMatrixMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice4() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByAmountStockPrice4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByAmountStockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice5() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByAmountStockPrice5Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByAmountStockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice1() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice2() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice3() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice4() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice5() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice5Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.CommissionByPercentStockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPriceMarkupByPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPriceMarkupByPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPriceMarkupByPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice1ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice1ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice1ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice2ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice2ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice2ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice3ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice3ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice3ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice4ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice4ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice4ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice5ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice5ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice5ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPriceMarkupOption() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPriceMarkupOptionColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPriceMarkupOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionHeight() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockDimensionHeightColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockDimensionHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionWidth() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockDimensionWidthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockDimensionWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionLength() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockDimensionLengthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockDimensionLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDDimension() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcStockUOMIDDimensionColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockUOMIDDimensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockWeight() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockWeightColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeight() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcStockUOMIDWeightColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockUOMIDWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeighingType() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcStockUOMIDWeighingTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockUOMIDWeighingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark1' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark2' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark3' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark4' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AccountNoSalesDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoSalesDiscount' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AccountNoSalesDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AccountNoPurchaseDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchaseDiscount' in table 'AcStockMatrixM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AccountNoPurchaseDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AccountDescSalesDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesDiscount' in table 'AcStockMatrixM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AccountDescSalesDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeStockArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeStockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsStockDescription1IncludeStockArticleNo' in table 'AcStockMat"& _ 
                            "rixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeStockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AccountDescPurchaseDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseDiscount' in table 'AcStockMatrixM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AccountDescPurchaseDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupplySST() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcTaxIDSupplySSTColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcTaxIDSupplySSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxDescSupplySST() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcTaxDescSupplySSTColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcTaxDescSupplySSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchaseSST() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcTaxIDPurchaseSSTColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcTaxIDPurchaseSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxDescPurchaseSST() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcTaxDescPurchaseSSTColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcTaxDescPurchaseSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcTariffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AcTariffDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffDesc' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcTariffDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockNotesAddToPurchase() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockNotesAddToPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockNotesAddToPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockNotesPurchase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockNotesPurchaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockNotesPurchase' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockNotesPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText01() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText01' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText02' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText03() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText03' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText04() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText04' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText05() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText05' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText06() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText06' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText07() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText07' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText08() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText08' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText08Column) = value
            End Set
        End Property
        
    End Class
    
End Class

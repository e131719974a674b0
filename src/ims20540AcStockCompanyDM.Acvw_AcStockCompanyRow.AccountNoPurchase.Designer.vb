Partial Public Class ims20540AcStockCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcStockCompanyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountNoPurchaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchase' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountNoPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountNoPurchaseReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchaseReturn' in table 'Acvw_AcStockCompany' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountNoPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountDescSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSales' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountDescSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountDescSalesReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesReturn' in table 'Acvw_AcStockCompany' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountDescSalesReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountDescPurchaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchase' in table 'Acvw_AcStockCompany' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountDescPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountDescPurchaseReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseReturn' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountDescPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockRootUomCost() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockRootUomCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockRootUomCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockRootUomRate() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockRootUomRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockRootUomRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBalanceQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockBalanceQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBalanceQuantity' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockBalanceQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockReferenceCost() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockReferenceCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockReferenceCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockTypeID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice2IsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice2IsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice2IsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice3IsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice3IsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice3IsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice4IsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice4IsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice4IsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice5IsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice5IsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice5IsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockNotesAddToSales() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsStockNotesAddToSalesColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsStockNotesAddToSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsOpenQuantity() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsOpenQuantityColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsOpenQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsSerialNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice1() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice2() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice3() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice4() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByAmountStockPrice5() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice5Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByAmountStockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice1() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice2() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice3() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice4() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionByPercentStockPrice5() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice5Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CommissionByPercentStockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPriceMarkupByPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPriceMarkupByPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPriceMarkupByPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice1ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice1ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice1ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice2ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice2ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice2ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice3ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice3ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice3ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice4ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice4ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice4ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice5ProfitMarginPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPrice5ProfitMarginPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPrice5ProfitMarginPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPriceMarkupOption() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockPriceMarkupOptionColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockPriceMarkupOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionHeight() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockDimensionHeightColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockDimensionHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionWidth() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockDimensionWidthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockDimensionWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionLength() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockDimensionLengthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockDimensionLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDDimension() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDDimensionColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDDimensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockWeight() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockWeightColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeight() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDWeightColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeighingType() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDWeighingTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDWeighingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark1' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark2' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark3' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark4' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountNoSalesDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoSalesDiscount' in table 'Acvw_AcStockCompany' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountNoSalesDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountNoPurchaseDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchaseDiscount' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountNoPurchaseDiscountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

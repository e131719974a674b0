Partial Public Class ims21100AcStockMatrixMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockMatrixMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeGroup() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeCategory() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeCategoryColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeColor() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeColorColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeSize() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeSizeColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeUDGroup1() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeUDGroup1Column),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeUDGroup1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeUDGroup2() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeUDGroup2Column),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeUDGroup2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeUDGroup3() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeUDGroup3Column),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsStockDescription1IncludeUDGroup3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockUOMRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockUOMRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice1() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice2() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice3() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice4() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice5() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockPrice5Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockGovernmentTaxRate() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockGovernmentTaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockGovernmentTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostingMethodID() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.AcCostingMethodIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcCostingMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsNotAllowDiscount() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockIsNotAllowDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockIsNotAllowDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsActive() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsOpenPrice() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockIsOpenPriceColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockIsOpenPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsWeightItem() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockIsWeightItemColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockIsWeightItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsAutoBOM() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockIsAutoBOMColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockIsAutoBOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsConsignIn() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.StockIsConsignInColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockIsConsignInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockNotes' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockISBN' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceSellAlertLevelMinValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.PriceSellAlertLevelMinValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.PriceSellAlertLevelMinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceSellAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.PriceSellAlertLevelMaxValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.PriceSellAlertLevelMaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchaseAlertLevelMinValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.PricePurchaseAlertLevelMinValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.PricePurchaseAlertLevelMinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchaseAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.PricePurchaseAlertLevelMaxValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.PricePurchaseAlertLevelMaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnSell() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityAlertLevelOnSellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityAlertLevelOnSellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnPurchase() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityAlertLevelOnPurchaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityAlertLevelOnPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityMinimumLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityMinimumLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityMinimumLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityMaximumLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityMaximumLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityMaximumLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityReorderLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityReorderLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityReorderLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityReoderDefaultValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityReoderDefaultValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityReoderDefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityNormalLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcStockMatrixM.QuantityNormalLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.QuantityNormalLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePriceSellAlertLevelMin() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsEnablePriceSellAlertLevelMinColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsEnablePriceSellAlertLevelMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePriceSellAlertLevelMax() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsEnablePriceSellAlertLevelMaxColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsEnablePriceSellAlertLevelMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePricePurchaseAlertLevelMin() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsEnablePricePurchaseAlertLevelMinColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsEnablePricePurchaseAlertLevelMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePricePurchaseAlertLevelMax() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsEnablePricePurchaseAlertLevelMaxColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsEnablePricePurchaseAlertLevelMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableQuantityAlertLevelOnSell() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsEnableQuantityAlertLevelOnSellColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsEnableQuantityAlertLevelOnSellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableQuantityAlertLevelOnPurchase() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixM.IsEnableQuantityAlertLevelOnPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixM.IsEnableQuantityAlertLevelOnPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixBrandStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixBrandStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixBrandStockID' in table 'AcStockMatrixM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixBrandStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixBrandBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixBrandBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixBrandBarcode' in table 'AcStockMatrixM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixBrandBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixGroupStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixGroupStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixGroupStockID' in table 'AcStockMatrixM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixGroupStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixGroupBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixGroupBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixGroupBarcode' in table 'AcStockMatrixM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixGroupBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixCategoryStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixCategoryStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixCategoryStockID' in table 'AcStockMatrixM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixCategoryStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixCategoryBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixCategoryBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixCategoryBarcode' in table 'AcStockMatrixM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixCategoryBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixUDGroup1StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixUDGroup1StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixUDGroup1StockID' in table 'AcStockMatrixM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixUDGroup1StockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixUDGroup1Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixUDGroup1BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixUDGroup1Barcode' in table 'AcStockMatrixM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixUDGroup1BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatrixUDGroup2StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.MatrixUDGroup2StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixUDGroup2StockID' in table 'AcStockMatrixM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.MatrixUDGroup2StockIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

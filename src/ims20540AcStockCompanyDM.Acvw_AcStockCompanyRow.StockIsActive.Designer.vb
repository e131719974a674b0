Partial Public Class ims20540AcStockCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcStockCompanyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsActive() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsOpenPrice() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsOpenPriceColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsOpenPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsWeightItem() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsWeightItemColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsWeightItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockArticleNo' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceSellAlertLevelMinValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.PriceSellAlertLevelMinValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.PriceSellAlertLevelMinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceSellAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.PriceSellAlertLevelMaxValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.PriceSellAlertLevelMaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchaseAlertLevelMinValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.PricePurchaseAlertLevelMinValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.PricePurchaseAlertLevelMinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchaseAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.PricePurchaseAlertLevelMaxValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.PricePurchaseAlertLevelMaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnSell() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityAlertLevelOnSellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityAlertLevelOnSellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnPurchase() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityAlertLevelOnPurchaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityAlertLevelOnPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityMinimumLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityMinimumLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityMinimumLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityMaximumLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityMaximumLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityMaximumLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityReorderLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityReorderLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityReorderLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityReoderDefaultValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityReoderDefaultValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityReoderDefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityNormalLevel() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.QuantityNormalLevelColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.QuantityNormalLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePriceSellAlertLevelMin() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnablePriceSellAlertLevelMinColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnablePriceSellAlertLevelMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePriceSellAlertLevelMax() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnablePriceSellAlertLevelMaxColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnablePriceSellAlertLevelMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePricePurchaseAlertLevelMin() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnablePricePurchaseAlertLevelMinColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnablePricePurchaseAlertLevelMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePricePurchaseAlertLevelMax() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnablePricePurchaseAlertLevelMaxColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnablePricePurchaseAlertLevelMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableQuantityAlertLevelOnSell() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnableQuantityAlertLevelOnSellColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnableQuantityAlertLevelOnSellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableQuantityAlertLevelOnPurchase() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnableQuantityAlertLevelOnPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnableQuantityAlertLevelOnPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsAutoBOM() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsAutoBOMColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsAutoBOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsConsignIn() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsConsignInColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsConsignInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockISBN' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDBaseID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDBaseIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUOMIDBaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupply() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcTaxIDSupplyColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcTaxIDSupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchase() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcTaxIDPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcTaxIDPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.StockIsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockIsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableServiceCharge() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.IsEnableServiceChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.IsEnableServiceChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUDGroup1DescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUOMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUOMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMDescBase() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUOMDescBaseColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUOMDescBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUDGroup2DescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockUDGroup3DescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockBrandDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockBrandDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockCategoryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockColorDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockSizeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostingMethodDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcCostingMethodDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcCostingMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxDescSupply() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcTaxDescSupplyColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcTaxDescSupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxDescPurchase() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcTaxDescPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcTaxDescPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGLPostingID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockGLPostingIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockGLPostingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGLPostingDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockGLPostingDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGLPostingDesc' in table 'Acvw_AcStockCompany' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockGLPostingDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountNoSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoSales' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountNoSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AccountNoSalesReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoSalesReturn' in table 'Acvw_AcStockCompany' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AccountNoSalesReturnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

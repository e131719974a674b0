Partial Public Class ims25800AcApprovalSupPurchaseOrderCompanyMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderCompanyDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockColorDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorDesc' in table 'AcApprovalSupPurchaseOrderCompanyD' " & _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockColorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcApprovalSupPurchaseOrderCompanyD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcApprovalSupPurchaseOrderComp"& _ 
                            "anyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcApprovalSupPurchaseOrderComp"& _ 
                            "anyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUDGroup3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'AcApprovalSupPurchaseOrderComp"& _ 
                            "anyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockIsSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsSerialNumber' in table 'AcApprovalSupPurchaseOrderCompa"& _ 
                            "nyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AccountDescItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescItem' in table 'AcApprovalSupPurchaseOrderCompanyD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AccountDescItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AccountDescGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGST' in table 'AcApprovalSupPurchaseOrderCompanyD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AccountDescGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcApprovalSupPurchaseOrderCompanyD' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcAccountJobDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountJobDesc' in table 'AcApprovalSupPurchaseOrderCompanyD"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcAccountDepartmentDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountDepartmentDesc' in table 'AcApprovalSupPurchaseOrderC"& _ 
                            "ompanyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcApprovalSupPurchaseOrderCompanyD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierSKURemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SupplierSKURemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierSKURemark' in table 'AcApprovalSupPurchaseOrderCompan"& _ 
                            "yD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SupplierSKURemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsBatchControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockIsBatchControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsBatchControl' in table 'AcApprovalSupPurchaseOrderCompa"& _ 
                            "nyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockIsBatchControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID_Sell() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUOMID_SellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID_Sell' in table 'AcApprovalSupPurchaseOrderCompany"& _ 
                            "D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.AcStockUOMID_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockUOMRate_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockUOMRate_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate_Cost_To_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockUOMRate_Cost_To_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.StockUOMRate_Cost_To_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemQuantity_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemQuantity_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemQuantity_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemQuantity_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPrice_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemUnitPrice_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemUnitPrice_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossTotal_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossTotal_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossTotal_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossTotal_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPriceWithoutGST_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemTotalPriceWithoutGST_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemTotalPriceWithoutGST_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPriceWithoutGST_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemTotalPriceWithoutGST_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemTotalPriceWithoutGST_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossProfitAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossProfitAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossProfitAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossProfitPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossProfitPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemGrossProfitPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_1Month() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_1MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_1MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_3Month() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_3MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_3MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_6Month() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_6MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_6MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_12Month() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_12MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_12MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_1Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_1Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_1Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_3Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_3Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_3Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_6Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_6Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_6Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_12Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_12Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.ItemSalesTrend_Quantity_12Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubsidiaryDatabaseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SubsidiaryDatabaseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubsidiaryDatabaseName' in table 'AcApprovalSupPurchaseOrderCo"& _ 
                            "mpanyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SubsidiaryDatabaseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubsidiaryCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SubsidiaryCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubsidiaryCompanyID' in table 'AcApprovalSupPurchaseOrderCompan"& _ 
                            "yD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SubsidiaryCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubsidiaryLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SubsidiaryLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubsidiaryLocationID' in table 'AcApprovalSupPurchaseOrderComp"& _ 
                            "anyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.SubsidiaryLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeliveryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.DeliveryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryDate' in table 'AcApprovalSupPurchaseOrderCompanyD' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.DeliveryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseOrderExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.PurchaseOrderExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseOrderExpiryDate' in table 'AcApprovalSupPurchaseOrderCo"& _ 
                            "mpanyD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderCompanyD.PurchaseOrderExpiryDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

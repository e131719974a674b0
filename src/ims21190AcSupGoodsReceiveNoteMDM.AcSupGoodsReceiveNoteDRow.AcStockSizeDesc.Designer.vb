Option Strict Off
Option Explicit On

Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReceiveNoteDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockSizeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcStockSizeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcStockSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUDGroup1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcSupGoodsReceiveNoteD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUDGroup1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUDGroup2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcSupGoodsReceiveNoteD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUDGroup2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUDGroup3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'AcSupGoodsReceiveNoteD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUDGroup3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierSKU() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.SupplierSKUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierSKU' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.SupplierSKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountJobDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountJobDesc' in table 'AcSupGoodsReceiveNoteD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountDepartmentDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountDepartmentDesc' in table 'AcSupGoodsReceiveNoteD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.StockIsSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsSerialNumber' in table 'AcSupGoodsReceiveNoteD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcTariffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcStockTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockTypeID' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcStockTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.StockWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockWeight' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.StockWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockVolume() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.StockVolumeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockVolume' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.StockVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemLocalAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemLocalAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsBatchControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.StockIsBatchControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsBatchControl' in table 'AcSupGoodsReceiveNoteD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.StockIsBatchControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OpticalLensType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.OpticalLensTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpticalLensType' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.OpticalLensTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID_Sell() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUOMID_SellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID_Sell' in table 'AcSupGoodsReceiveNoteD' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.AcStockUOMID_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.StockUOMRate_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.StockUOMRate_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate_Cost_To_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.StockUOMRate_Cost_To_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.StockUOMRate_Cost_To_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemQuantity_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemQuantity_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemQuantity_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemQuantity_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPrice_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemUnitPrice_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemUnitPrice_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossTotal_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossTotal_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossTotal_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossTotal_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPriceWithoutGST_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemTotalPriceWithoutGST_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemTotalPriceWithoutGST_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPriceWithoutGST_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemTotalPriceWithoutGST_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemTotalPriceWithoutGST_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossProfitAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossProfitAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossProfitAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossProfitPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossProfitPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemGrossProfitPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_1Month() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_1MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_1MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_3Month() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_3MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_3MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_6Month() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_6MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_6MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_12Month() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_12MonthColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_12MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_1Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_1Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_1Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_3Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_3Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_3Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_6Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_6Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_6Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemSalesTrend_Quantity_12Month_Avg() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_12Month_AvgColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.ItemSalesTrend_Quantity_12Month_AvgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubMatchIsActive() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.SubMatchIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.SubMatchIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubMatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteD.SubMatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubMatchType' in table 'AcSupGoodsReceiveNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteD.SubMatchTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

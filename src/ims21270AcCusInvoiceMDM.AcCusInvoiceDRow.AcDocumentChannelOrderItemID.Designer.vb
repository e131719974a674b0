Option Strict Off
Option Explicit On

Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcDocumentChannelOrderItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcDocumentChannelOrderItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDocumentChannelOrderItemID' in table 'AcCusInvoiceD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcDocumentChannelOrderItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcSalesmanIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanID' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcSalesmanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanID02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcSalesmanID02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanID02' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcSalesmanID02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesmanCommissionAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.SalesmanCommissionAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.SalesmanCommissionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesmanCommissionAmount02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.SalesmanCommissionAmount02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesmanCommissionAmount02' in table 'AcCusInvoiceD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.SalesmanCommissionAmount02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcSalesmanNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanName' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcSalesmanNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcSalesmanName02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanName02' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcSalesmanName02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcTariffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionHeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockDimensionHeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDimensionHeight' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockDimensionHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionWidth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockDimensionWidthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDimensionWidth' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockDimensionWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDimensionLength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockDimensionLengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDimensionLength' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockDimensionLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockWeight' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDDimension() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcStockUOMIDDimensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDDimension' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcStockUOMIDDimensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeight() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcStockUOMIDWeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDWeight' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcStockUOMIDWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark1' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark2' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark3' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.StockExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraRemark4' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.StockExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationID' in table 'AcCusInvoiceD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDescription() As String
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID' in table 'AcCusInvoiceD' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemTaxExemptionDetails' in table 'AcCusInvoiceD' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemSubTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemSubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemMeasurement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemMeasurementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemMeasurement' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemMeasurementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemDiscountRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemDiscountRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemFeeChargeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemFeeChargeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemProductTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.EInvoiceItemProductTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemProductTariffCode' in table 'AcCusInvoiceD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.EInvoiceItemProductTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemOriginCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcEInvoiceItemOriginCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemOriginCountryID' in table 'AcCusInvoiceD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcEInvoiceItemOriginCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationDesc' in table 'AcCusInvoiceD' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeDesc' in table 'AcCusInvoiceD' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardPointExemptID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceD.AcINCardPointExemptIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcINCardPointExemptID' in table 'AcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceD.AcINCardPointExemptIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

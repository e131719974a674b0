Option Strict Off
Option Explicit On

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceDRow
        Inherits Global.System.Data.DataRow
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.ItemLocalGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.ItemLocalGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.ItemLocalGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.ItemLocalGSTSystemAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDeferredGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AccountNoDeferredGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoDeferredGST' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AccountNoDeferredGSTColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDeferredGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AccountDescDeferredGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescDeferredGST' in table 'AcSupInvoiceD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AccountDescDeferredGSTColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.StockIsSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsSerialNumber' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxID_SRCA_C() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcTaxID_SRCA_CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxID_SRCA_C' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcTaxID_SRCA_CColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGST_SRCA_C() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.AccountNoGST_SRCA_CColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AccountNoGST_SRCA_CColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTAdjustmentAmount_SRCA_C() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.ItemGSTAdjustmentAmount_SRCA_CColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.ItemGSTAdjustmentAmount_SRCA_CColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTAdjustmentAmount_SRCA_C() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.ItemLocalGSTAdjustmentAmount_SRCA_CColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.ItemLocalGSTAdjustmentAmount_SRCA_CColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcTariffIDColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.TaxTypeColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcEInvoiceItemClassificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationID' in table 'AcSupInvoiceD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcEInvoiceItemClassificationIDColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDescription() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemDescriptionColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemUnitPriceColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcEInvoiceItemTaxTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcEInvoiceItemTaxTypeIDColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemTaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemTaxRateColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemTaxAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemTaxExemptionDetails' in table 'AcSupInvoiceD' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemSubTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemSubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemSubTotalColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemTotalExcludingTaxColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemQuantityColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemMeasurement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemMeasurementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemMeasurement' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemMeasurementColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemDiscountRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemDiscountRateColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemDiscountAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemFeeChargeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemFeeChargeRateColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemFeeChargeAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemProductTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.EInvoiceItemProductTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemProductTariffCode' in table 'AcSupInvoiceD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.EInvoiceItemProductTariffCodeColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemOriginCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcEInvoiceItemOriginCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemOriginCountryID' in table 'AcSupInvoiceD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcEInvoiceItemOriginCountryIDColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcEInvoiceItemClassificationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationDesc' in table 'AcSupInvoiceD' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcEInvoiceItemClassificationDescColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcEInvoiceItemTaxTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeDesc' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcEInvoiceItemTaxTypeDescColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcStockTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockTypeID' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcStockTypeIDColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.StockWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockWeight' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.StockWeightColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockVolume() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.StockVolumeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockVolume' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.StockVolumeColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.ItemAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.ItemAdvanceCostAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceD.ItemLocalAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.ItemLocalAdvanceCostAmountColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsBatchControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.StockIsBatchControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsBatchControl' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.StockIsBatchControlColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OpticalLensType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.OpticalLensTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpticalLensType' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.OpticalLensTypeColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemUnitTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcEInvoiceItemUnitTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemUnitTypeDesc' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcEInvoiceItemUnitTypeDescColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolTransactionDID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcPeppolTransactionDIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionDID' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcPeppolTransactionDIDColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolTransactionMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceD.AcPeppolTransactionMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionMID' in table 'AcSupInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceD.AcPeppolTransactionMIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

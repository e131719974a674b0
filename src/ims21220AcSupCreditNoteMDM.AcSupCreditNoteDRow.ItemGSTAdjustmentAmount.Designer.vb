Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupCreditNoteDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.ItemGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.ItemGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.ItemGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.ItemGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.ItemLocalGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.ItemLocalGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.ItemLocalGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.ItemLocalGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDeferredGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AccountNoDeferredGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoDeferredGST' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AccountNoDeferredGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDeferredGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AccountDescDeferredGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescDeferredGST' in table 'AcSupCreditNoteD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AccountDescDeferredGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.StockIsSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsSerialNumber' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcTariffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemClassificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationID' in table 'AcSupCreditNoteD' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemClassificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDescription() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemTaxTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID' in table 'AcSupCreditNoteD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemTaxTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemTaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemTaxExemptionDetails' in table 'AcSupCreditNoteD' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemSubTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemSubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemMeasurement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemMeasurementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemMeasurement' in table 'AcSupCreditNoteD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemMeasurementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemDiscountRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemDiscountRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemFeeChargeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemFeeChargeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemProductTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.EInvoiceItemProductTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemProductTariffCode' in table 'AcSupCreditNoteD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.EInvoiceItemProductTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemOriginCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemOriginCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemOriginCountryID' in table 'AcSupCreditNoteD' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemOriginCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemClassificationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationDesc' in table 'AcSupCreditNoteD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemClassificationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemTaxTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeDesc' in table 'AcSupCreditNoteD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemTaxTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcStockTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockTypeID' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcStockTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.StockWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockWeight' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.StockWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockVolume() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.StockVolumeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockVolume' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.StockVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.ItemAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.ItemAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteD.ItemLocalAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.ItemLocalAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsBatchControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.StockIsBatchControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsBatchControl' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.StockIsBatchControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OpticalLensType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.OpticalLensTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpticalLensType' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.OpticalLensTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemUnitTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemUnitTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemUnitTypeDesc' in table 'AcSupCreditNoteD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcEInvoiceItemUnitTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolTransactionDID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcPeppolTransactionDIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionDID' in table 'AcSupCreditNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcPeppolTransactionDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolTransactionMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.AcPeppolTransactionMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionMID' in table 'AcSupCreditNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.AcPeppolTransactionMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolOriginalInvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.PeppolOriginalInvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolOriginalInvoiceNo' in table 'AcSupCreditNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.PeppolOriginalInvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSellerItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteD.PeppolSellerItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSellerItemName' in table 'AcSupCreditNoteD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteD.PeppolSellerItemNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoItem() As String
            Get
                Return CType(Me(Me.tableAcCSD.AccountNoItemColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.AccountNoItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGST() As String
            Get
                Return CType(Me(Me.tableAcCSD.AccountNoGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.AccountNoGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescItem() As String
            Get
                Return CType(Me(Me.tableAcCSD.AccountDescItemColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.AccountDescItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGST() As String
            Get
                Return CType(Me(Me.tableAcCSD.AccountDescGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.AccountDescGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcCSD.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcCSD.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcAccountJobDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountJobDesc' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcAccountDepartmentDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountDepartmentDesc' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcDocumentChannelID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcDocumentChannelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDocumentChannelID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcDocumentChannelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.StockIsSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsSerialNumber' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanID02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcSalesmanID02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanID02' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcSalesmanID02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesmanCommissionAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.SalesmanCommissionAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.SalesmanCommissionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesmanCommissionAmount02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.SalesmanCommissionAmount02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesmanCommissionAmount02' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.SalesmanCommissionAmount02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcSalesmanNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanName' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcSalesmanNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcSalesmanName02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanName02' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcSalesmanName02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTariffID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcTariffIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTariffID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcTariffIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcEInvoiceItemClassificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcEInvoiceItemClassificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDescription() As String
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcEInvoiceItemTaxTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcEInvoiceItemTaxTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemTaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.EInvoiceItemTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemTaxExemptionDetails' in table 'AcCSD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemAmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemSubTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemSubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemMeasurement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.EInvoiceItemMeasurementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemMeasurement' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemMeasurementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemDiscountRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemDiscountRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeRate() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemFeeChargeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemFeeChargeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.EInvoiceItemFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemProductTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.EInvoiceItemProductTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemProductTariffCode' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.EInvoiceItemProductTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemOriginCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcEInvoiceItemOriginCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemOriginCountryID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcEInvoiceItemOriginCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemClassificationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcEInvoiceItemClassificationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationDesc' in table 'AcCSD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcEInvoiceItemClassificationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcEInvoiceItemTaxTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeDesc' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcEInvoiceItemTaxTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardPointExemptID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcINCardPointExemptIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcINCardPointExemptID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcINCardPointExemptIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSMechanicID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcWSMechanicIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcWSMechanicID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcWSMechanicIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MechanicCommissionAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.MechanicCommissionAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MechanicCommissionAmount' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.MechanicCommissionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSMechanicID2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcWSMechanicID2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcWSMechanicID2' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcWSMechanicID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MechanicCommissionAmount2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.MechanicCommissionAmount2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MechanicCommissionAmount2' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.MechanicCommissionAmount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PackageID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PackageIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PackageID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PackageSeq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PackageSeqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PackageSeq' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PackageSeqColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

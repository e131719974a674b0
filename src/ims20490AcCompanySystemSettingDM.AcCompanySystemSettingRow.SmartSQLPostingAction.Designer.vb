Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmartSQLPostingAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.SmartSQLPostingActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartSQLPostingAction' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SmartSQLPostingActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmartSQLPostingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.SmartSQLPostingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartSQLPostingMethod' in table 'AcCompanySystemSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SmartSQLPostingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockMatrixFormatID() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockMatrixFormatIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockMatrixFormatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostingMethodID() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcCostingMethodIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcCostingMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeBrand() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeBrandColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeBrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeGroup() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeCategory() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeCategoryColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeColor() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeColorColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeSize() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeSizeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeUDGroup1() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeUDGroup1Column),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeUDGroup1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeUDGroup2() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeUDGroup2Column),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeUDGroup2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeUDGroup3() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeUDGroup3Column),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeUDGroup3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockDescription1IncludeStockArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeStockArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsStockDescription1IncludeStockArticleNo' in table 'AcCompany"& _ 
                            "SystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockDescription1IncludeStockArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockMatrixFormatDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockMatrixFormatDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockMatrixFormatDesc' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockMatrixFormatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostingMethodDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcCostingMethodDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCostingMethodDesc' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcCostingMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockAutoGenerateBarcode() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockAutoGenerateBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockAutoGenerateBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeDebtorControl() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoTradeDebtorControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoTradeDebtorControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeCreditorControl() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoTradeCreditorControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoTradeCreditorControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeDebtorControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescTradeDebtorControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescTradeDebtorControl' in table 'AcCompanySystemSett"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescTradeDebtorControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeCreditorControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescTradeCreditorControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescTradeCreditorControl' in table 'AcCompanySystemSet"& _ 
                            "ting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescTradeCreditorControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcAccountJobIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountJobID' in table 'AcCompanySystemSetting' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcAccountDepartmentDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountDepartmentDesc' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcAccountJobDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcAccountJobDesc' in table 'AcCompanySystemSetting' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGst() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableGstColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableGstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GstEffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.GstEffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.GstEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GstFillingFrequency() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.GstFillingFrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.GstFillingFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSales() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSalesColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesReturn() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSalesReturnColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSalesReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesTax() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSalesTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesDiscount() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSalesDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSalesDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoServiceCharge() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoServiceChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoServiceChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoBankCharge() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchase() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseReturn() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseReturnColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseTax() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseDiscount() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoRoundCent() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoRoundCentColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGainOnExchange() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGainOnExchangeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGainOnExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoLossOnExchange() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoLossOnExchangeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoLossOnExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoOtherBalance() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoOtherBalanceColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoOtherBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesCashCollect() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSalesCashCollectColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSalesCashCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSales' in table 'AcCompanySystemSetting' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSalesReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesReturn' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSalesReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSalesTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesTax' in table 'AcCompanySystemSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSalesDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesDiscount' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSalesDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescServiceCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescServiceChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescServiceCharge' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescServiceChargeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

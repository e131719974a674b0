Option Strict Off
Option Explicit On

Partial Public Class ims21180AcSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTrade() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AccountNoTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AccountNoTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDiscount() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AccountNoDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AccountNoDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTax() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AccountNoTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AccountNoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTrade() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AccountDescTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AccountDescTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTax() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AccountDescTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AccountDescTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDiscount() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AccountDescDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AccountDescDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPurchaseGroupMID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AcPurchaseGroupMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcPurchaseGroupMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsignmentINStockOnly() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.IsConsignmentINStockOnlyColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsConsignmentINStockOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcSupPurchaseOrderM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.IsAllowExceedCreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowExceedCreditLimit' in table 'AcSupPurchaseOrderM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsAllowExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.IsAllowExceedCreditTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowExceedCreditTerm' in table 'AcSupPurchaseOrderM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsAllowExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalCreditLimit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.LocalCreditLimitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalCreditLimit' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.LocalCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalBalanceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.LocalBalanceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalBalanceAmount' in table 'AcSupPurchaseOrderM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.LocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOutstandingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.LongestOutstandingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOutstandingDate' in table 'AcSupPurchaseOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.LongestOutstandingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOustandingDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.LongestOustandingDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOustandingDays' in table 'AcSupPurchaseOrderM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.LongestOustandingDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.IsExceedCreditTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExceedCreditTerm' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.IsExceedCreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExceedCreditLimit' in table 'AcSupPurchaseOrderM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TermDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.TermDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermDays' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.TermDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalStatus() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.ApprovalStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.ApprovalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalAcUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.ApprovalAcUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalAcUserID' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.ApprovalAcUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalAcUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.ApprovalAcUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalAcUserName' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.ApprovalAcUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.ApprovalRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalRemark' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.ApprovalRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.ApprovalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalDate' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.ApprovalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.ApprovalDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalDateTime' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.ApprovalDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupApprovalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.AcSupApprovalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupApprovalID' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcSupApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShippingMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.AcShippingMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcShippingMethodID' in table 'AcSupPurchaseOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcShippingMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShippingMethodDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.AcShippingMethodDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcShippingMethodDesc' in table 'AcSupPurchaseOrderM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcShippingMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentImportFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.DocumentImportFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentImportFileName' in table 'AcSupPurchaseOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.DocumentImportFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.AcStockDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.AcStockDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOutstandingGoodsReceiveRecord() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.IsOutstandingGoodsReceiveRecordColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.IsOutstandingGoodsReceiveRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseOrderExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.PurchaseOrderExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseOrderExpiryDate' in table 'AcSupPurchaseOrderM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.PurchaseOrderExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithoutGST_Cost() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.DocumentItemTotalPriceWithoutGST_CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.DocumentItemTotalPriceWithoutGST_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithoutGST_Sell() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.DocumentItemTotalPriceWithoutGST_SellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.DocumentItemTotalPriceWithoutGST_SellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentGrossProfitAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.DocumentGrossProfitAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.DocumentGrossProfitAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentGrossProfitPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderM.DocumentGrossProfitPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.DocumentGrossProfitPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentApprovalRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderM.DocumentApprovalRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentApprovalRemark' in table 'AcSupPurchaseOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderM.DocumentApprovalRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcSupPurchaseOrderM.DocumentDiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentDiscountTypeNull()
            Me(Me.tableAcSupPurchaseOrderM.DocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

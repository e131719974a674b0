Option Strict Off
Option Explicit On

Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemLocalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemDiscountTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemDiscountTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemDiscountTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemDiscountTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemDiscountTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemDiscountTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTrade() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountNoTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountNoTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeBadDebt() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountNoTradeBadDebtColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountNoTradeBadDebtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDiscount() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountNoDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountNoDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTax() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountNoTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountNoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTrade() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountDescTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountDescTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeBadDebt() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountDescTradeBadDebtColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountDescTradeBadDebtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTax() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountDescTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountDescTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDiscount() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AccountDescDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AccountDescDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportDeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.ImportDeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDeclarationNumber' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.ImportDeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPaymentTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcSupPaymentTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupPaymentTypeID' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcSupPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payee() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.PayeeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.PayeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessRegisterNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.BusinessRegisterNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessRegisterNumber' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.BusinessRegisterNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchPaymentItemReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.MatchPaymentItemReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchPaymentItemReferenceNumber' in table 'AcSupPaymentM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.MatchPaymentItemReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.MatchDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentNumber' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.MatchDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemLocalGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemLocalGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemLocalGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemLocalGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemLocalGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemLocalGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentTotalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentTotalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentTotalLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentTotalLocalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDeferredGST() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.IsDeferredGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.IsDeferredGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTDocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcSupPaymentM.GSTDocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.GSTDocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDetailRemarkFollowMaster() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.IsDetailRemarkFollowMasterColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.IsDetailRemarkFollowMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemCurrencyAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemCurrencyAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemCurrencyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemCurrencyAppliedDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemCurrencyAppliedDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemCurrencyAppliedDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemCurrencyAppliedAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemCurrencyAppliedAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemCurrencyAppliedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemCurrencyBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemCurrencyBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemCurrencyBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentPaymentCurrencyAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentPaymentCurrencyAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentPaymentCurrencyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentUnappliedCurrencyAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentUnappliedCurrencyAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentUnappliedCurrencyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemExchangeGainAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemExchangeGainAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemExchangeGainAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemExchangeLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemExchangeLossAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemExchangeLossAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemExchangeGainLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemExchangeGainLossAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemExchangeGainLossAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchBillPaymentMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.MatchBillPaymentMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchBillPaymentMethodID' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.MatchBillPaymentMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayableBankAccountInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.PayableBankAccountInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayableBankAccountInfo' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.PayableBankAccountInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyIDPayment() As String
            Get
                Return CType(Me(Me.tableAcSupPaymentM.AcCurrencyIDPaymentColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcCurrencyIDPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRatePayment() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPaymentM.CurrencyRatePaymentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.CurrencyRatePaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPayeeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcPayeeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPayeeID' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcPayeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBankID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcBankIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcBankID' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcBankIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

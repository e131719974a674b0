Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode lets a debugger with Just My Code step over these accessors.
        ''' GeneratedCode marks the members as output of TypedDataSetGenerator, so hand edits belong
        ''' in another part of this Partial class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescBankCharge() As String
            Get
                Try 
                    ' CType of DBNull.Value to String throws InvalidCastException. The Catch
                    ' rethrows it as StrongTypingException with the column and table names, and
                    ' keeps the cast error as InnerException. An empty string is stored as a
                    ' value, not as DBNull, so it reads back without error.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescBankChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are literal text, not taken from
                    ' the column object. If the column or table is renamed, this string must be
                    ' changed to match. The & joins the two pieces with no added space, so a word
                    ' split across lines still reads whole.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescBankCharge' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer. Column checks such as type
                ' conversion, MaxLength and AllowDBNull run there, and so do the ColumnChanging
                ' and ColumnChanged events. Any violation throws from this line, and the row's
                ' state changes as for any direct indexer write.
                Me(Me.tableAcCompanySystemSetting.AccountDescBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchase() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchase' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseReturn' in table 'AcCompanySystemSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseTax' in table 'AcCompanySystemSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseDiscount' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescRoundCent() As String
            Get
                Try 
                    ' The description is returned as stored, with no trimming or default. Callers
                    ' that show it must handle an empty string themselves.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescRoundCentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescRoundCent' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescOtherBalance() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescOtherBalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescOtherBalance' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescOtherBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGainOnExchange() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGainOnExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGainOnExchange' in table 'AcCompanySystemSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGainOnExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescLossOnExchange() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescLossOnExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescLossOnExchange' in table 'AcCompanySystemSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescLossOnExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesCashCollect() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSalesCashCollectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSalesCashCollect' in table 'AcCompanySystemSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSalesCashCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGLPostingID() As String
            Get
                ' Unlike most getters here, this one has no Try. A DBNull in
                ' AcStockGLPostingIDColumn escapes as a bare InvalidCastException whose message
                ' names no column. When the row may be new or only partly filled, check
                ' IsNull(AcStockGLPostingIDColumn) on the row first.
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockGLPostingIDColumn),String)
            End Get
            Set
                ' A write to the posting ID goes through the same indexer checks as the other
                ' setters. Reading it back has no DBNull guard, so write a real string before code
                ' reads it through this property.
                Me(Me.tableAcCompanySystemSetting.AcStockGLPostingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGLPostingDesc() As String
            Get
                Try 
                    ' The description is guarded, but AcStockGLPostingID above is not. Reading the
                    ' two together can fail with either exception type.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockGLPostingDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGLPostingDesc' in table 'AcCompanySystemSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockGLPostingDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoServiceChargeGST() As String
            Get
                ' This getter has no guard, but the matching description getter does. A DBNull
                ' account number therefore throws InvalidCastException here, while a DBNull
                ' description throws StrongTypingException. Callers that catch only one exception
                ' type will miss the other.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoServiceChargeGSTColumn),String)
            End Get
            Set
                ' Writes to the indexer can raise column events. A handler on ColumnChanging for
                ' this column runs before the value is stored.
                Me(Me.tableAcCompanySystemSetting.AccountNoServiceChargeGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescServiceChargeGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescServiceChargeGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescServiceChargeGST' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescServiceChargeGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTDeposit() As String
            Get
                Try 
                    ' This is the one account number in this row read inside a Try. A DBNull here
                    ' becomes StrongTypingException, unlike the other GST account numbers, which
                    ' throw InvalidCastException.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTDepositColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoGSTDeposit' in table 'AcCompanySystemSetting' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' The write runs the same indexer checks as every other setter in this row. The
                ' guarded getter above affects only reading, not what may be stored.
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupplyStandardRate() As String
            Get
                Try 
                    ' The tax ID getters for supply and purchase, at standard and zero rate, are
                    ' all guarded. Each one reports DBNull as StrongTypingException with its own
                    ' column name.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDSupplyStandardRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDSupplyStandardRate' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDSupplyStandardRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupplyZeroRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDSupplyZeroRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDSupplyZeroRate' in table 'AcCompanySystemSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDSupplyZeroRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchaseStandardRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDPurchaseStandardRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDPurchaseStandardRate' in table 'AcCompanySystemSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDPurchaseStandardRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchaseZeroRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDPurchaseZeroRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDPurchaseZeroRate' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDPurchaseZeroRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTDeposit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTDepositColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTDeposit' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTInputControl() As String
            Get
                ' This getter is unguarded, like AccountNoGSTOutputControl below. A DBNull
                ' surfaces as InvalidCastException, not StrongTypingException, so test the column
                ' with IsNull before reading.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTInputControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTInputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTOutputControl() As String
            Get
                ' This getter is unguarded, the same as the input control account above. The two
                ' GST control account numbers fail the same way on DBNull.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTOutputControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTOutputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTInputControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTInputControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTInputControl' in table 'AcCompanySystemSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTInputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTOutputControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTOutputControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTOutputControl' in table 'AcCompanySystemSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTOutputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeDebtorBadDebtControl() As String
            Get
                Try 
                    ' The bad debt account numbers for debtors, creditors and the bad debt account
                    ' itself are all guarded. A DBNull in any of them gives StrongTypingException
                    ' naming the column.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoTradeDebtorBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split inside the table name. The pieces join into
                    ' 'AcCompanySystemSetting' with no space, so the full name still appears in
                    ' the exception text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoTradeDebtorBadDebtControl' in table 'AcCompanySystemSetti"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoTradeDebtorBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeCreditorBadDebtControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoTradeCreditorBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoTradeCreditorBadDebtControl' in table 'AcCompanySystemSe"& _ 
                            "tting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoTradeCreditorBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoBadDebt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoBadDebtColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This message fits on one line, so there is no concatenation. The text
                    ' follows the same pattern as the split messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoBadDebt' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoBadDebtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeDebtorBadDebtControl() As String
            Get
                Try 
                    ' The getter is guarded, paired with AccountNoTradeDebtorBadDebtControl. Both
                    ' report DBNull the same way.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescTradeDebtorBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescTradeDebtorBadDebtControl' in table 'AcCompanySystemSe"& _ 
                            "tting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescTradeDebtorBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeCreditorBadDebtControl() As String
            Get
                Try 
                    ' The getter is guarded, paired with AccountNoTradeCreditorBadDebtControl. A
                    ' DBNull in either one gives StrongTypingException.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescTradeCreditorBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescTradeCreditorBadDebtControl' in table 'AcCompanySystem"& _ 
                            "Setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescTradeCreditorBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescBadDebt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescBadDebtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescBadDebt' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescBadDebtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTInputBadDebtControl() As String
            Get
                ' This getter is unguarded. The trade debtor and creditor bad debt account numbers
                ' are wrapped in Try, but the GST bad debt control numbers are not. Handling one
                ' group's error does not cover the other.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTInputBadDebtControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTInputBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTOutputBadDebtControl() As String
            Get
                ' This getter is unguarded, paired with the input bad debt control getter above. A
                ' DBNull here throws a plain InvalidCastException.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTOutputBadDebtControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTOutputBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTReceivable() As String
            Get
                ' This getter is unguarded. AccountNoGSTReceivable has no Try, yet
                ' AccountDescGSTReceivable does, so the number and its description fail
                ' differently on DBNull.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTReceivableColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTReceivableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTPayable() As String
            Get
                ' This getter is unguarded and has no description counterpart in this row type. A
                ' DBNull gives InvalidCastException.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTPayableColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTInputBadDebtControl() As String
            Get
                Try 
                    ' The description getter is guarded, while the matching account number getter
                    ' is not. Error handling for this pair must expect both exception types.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTInputBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTInputBadDebtControl' in table 'AcCompanySystemSetti"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTInputBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTOutputBadDebtControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTOutputBadDebtControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTOutputBadDebtControl' in table 'AcCompanySystemSett"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTOutputBadDebtControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTReceivable() As String
            Get
                Try 
                    ' The description getter is guarded, unlike AccountNoGSTReceivable. A caller
                    ' reading both should check each column with IsNull first, or catch both
                    ' InvalidCastException and StrongTypingException.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTReceivableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTReceivable' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' The write goes through the indexer, and a read of the paired number is not
                ' affected by it. Each column is stored and checked on its own.
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTReceivableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

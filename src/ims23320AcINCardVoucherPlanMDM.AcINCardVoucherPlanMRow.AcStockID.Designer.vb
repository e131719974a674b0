Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AwardMethod() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.AwardMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.AwardMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAmountAward() As Decimal
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.MinAmountAwardColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.MinAmountAwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAward() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.QuantityAwardColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.QuantityAwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxQuantityAward() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.MaxQuantityAwardColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.MaxQuantityAwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAmountRedeem() As Decimal
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.MinAmountRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.MinAmountRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxQuantityRedeem() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.MaxQuantityRedeemColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.MaxQuantityRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedeemOutletCouponBatchPool() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.RedeemOutletCouponBatchPoolColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.RedeemOutletCouponBatchPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputVoucherType' in table 'AcINCardVoucherPlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputVType' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVoucherCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVoucherCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputVoucherCode' in table 'AcINCardVoucherPlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVoucherCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputPrefix' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputStatus' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputCounts() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputCountsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputCounts' in table 'AcINCardVoucherPlanM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputCountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputValidDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputValidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputValidDate' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputValidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputExpiryDate' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputBatchRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputBatchRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputBatchRLimit' in table 'AcINCardVoucherPlanM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputBatchRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMonthRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMonthRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMonthRLimit' in table 'AcINCardVoucherPlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMonthRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputYearRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputYearRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputYearRLimit' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputYearRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAllTimeRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAllTimeRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAllTimeRLimit' in table 'AcINCardVoucherPlanM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAllTimeRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAwardRedeemLock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAwardRedeemLockColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAwardRedeemLock' in table 'AcINCardVoucherPlanM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAwardRedeemLockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAwardLocking() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAwardLockingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAwardLocking' in table 'AcINCardVoucherPlanM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAwardLockingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMemberOnly() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMemberOnlyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMemberOnly' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMemberOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputOvrdAwdStartEn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdStartEnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputOvrdAwdStartEn' in table 'AcINCardVoucherPlanM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdStartEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputOvrdAwdStartDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdStartDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputOvrdAwdStartDay' in table 'AcINCardVoucherPlanM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputOvrdAwdExpiryEn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdExpiryEnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputOvrdAwdExpiryEn' in table 'AcINCardVoucherPlanM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdExpiryEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputOvrdAwdExpiryDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdExpiryDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputOvrdAwdExpiryDay' in table 'AcINCardVoucherPlanM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputOvrdAwdExpiryDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAwdInExpiry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAwdInExpiryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAwdInExpiry' in table 'AcINCardVoucherPlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAwdInExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVoucherValue() As Decimal
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVoucherValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVoucherValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVoucherUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVoucherUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputVoucherUnit' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVoucherUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMinSpendAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMinSpendAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMinSpendAmount' in table 'AcINCardVoucherPlanM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMinSpendAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMaxDisAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMaxDisAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMaxDisAmount' in table 'AcINCardVoucherPlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMaxDisAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputRewardTitle() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.InputRewardTitleColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputRewardTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputRewardDesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputRewardDesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputRewardDesc1' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputRewardDesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputRewardDesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputRewardDesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputRewardDesc2' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputRewardDesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputRewardDesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputRewardDesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputRewardDesc3' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputRewardDesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAwardOutletMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAwardOutletMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAwardOutletMethod' in table 'AcINCardVoucherPlanM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAwardOutletMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputRedeemOutletMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputRedeemOutletMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputRedeemOutletMethod' in table 'AcINCardVoucherPlanM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputRedeemOutletMethodColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

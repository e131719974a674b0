Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VType' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherCode' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefix' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Counts() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.CountsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counts' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.CountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.ValidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidDate' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.ValidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.ExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryDate' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.ExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.BatchRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchRLimit' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.BatchRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MonthRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthRLimit' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MonthRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.YearRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearRLimit' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.YearRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllTimeRLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AllTimeRLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllTimeRLimit' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AllTimeRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AwardRedeemLock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AwardRedeemLockColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AwardRedeemLock' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AwardRedeemLockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AwardLocking() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AwardLockingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AwardLocking' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AwardLockingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberOnly() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MemberOnlyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberOnly' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MemberOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrdAwdStartEn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.OvrdAwdStartEnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrdAwdStartEn' in table 'AcINCardVoucherPlanD' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.OvrdAwdStartEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrdAwdStartDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.OvrdAwdStartDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrdAwdStartDay' in table 'AcINCardVoucherPlanD' is DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.OvrdAwdStartDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrdAwdExpiryEn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.OvrdAwdExpiryEnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrdAwdExpiryEn' in table 'AcINCardVoucherPlanD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.OvrdAwdExpiryEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrdAwdExpiryDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.OvrdAwdExpiryDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvrdAwdExpiryDay' in table 'AcINCardVoucherPlanD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.OvrdAwdExpiryDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AwdInExpiry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AwdInExpiryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AwdInExpiry' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AwdInExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherValue' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherUnit' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinSpendAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MinSpendAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinSpendAmount' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MinSpendAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxDisAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MaxDisAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDisAmount' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MaxDisAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RewardTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.RewardTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RewardTitle' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RewardTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RewardDesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.RewardDesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RewardDesc1' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RewardDesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RewardDesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.RewardDesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RewardDesc2' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RewardDesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RewardDesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.RewardDesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RewardDesc3' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RewardDesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AwardOutletMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AwardOutletMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AwardOutletMethod' in table 'AcINCardVoucherPlanD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AwardOutletMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedeemOutletMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.RedeemOutletMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedeemOutletMethod' in table 'AcINCardVoucherPlanD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RedeemOutletMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedeemRegOnlyDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.RedeemRegOnlyDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedeemRegOnlyDay' in table 'AcINCardVoucherPlanD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RedeemRegOnlyDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LockedTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.LockedTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockedTerminal' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.LockedTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LockToRobotOnly() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.LockToRobotOnlyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockToRobotOnly' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.LockToRobotOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LockDOBMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.LockDOBMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockDOBMonth' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.LockDOBMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowInApp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.ShowInAppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowInApp' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.ShowInAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoAddNextBatch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AutoAddNextBatchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoAddNextBatch' in table 'AcINCardVoucherPlanD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AutoAddNextBatchColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

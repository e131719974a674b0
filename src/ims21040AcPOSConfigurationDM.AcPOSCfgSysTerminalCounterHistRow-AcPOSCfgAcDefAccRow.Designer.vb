Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysTerminalCounterHistRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterOpenAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterOpenAmount' in table 'AcPOSCfgSysTerminalCounterHist" &  _
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssCounterStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalCounterHist.sCounterStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsCounterStatusNull()
            Me(Me.tableAcPOSCfgSysTerminalCounterHist.sCounterStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCounterOpenByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCounterOpenByNull()
            Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCounterOpenTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCounterOpenTimeNull()
            Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCounterCloseByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCounterCloseByNull()
            Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCounterCloseTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCounterCloseTimeNull()
            Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCounterOpenAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCounterOpenAmountNull()
            Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPOSCfgAcDefAccRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPOSCfgAcDefAcc As AcPOSCfgAcDefAccDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgAcDefAcc = CType(Me.Table,AcPOSCfgAcDefAccDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgAcDefAcc.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultCardId() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgAcDefAcc.DefaultCardIdColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.DefaultCardIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpGrp1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.PwpGrp1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpGrp1' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.PwpGrp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpGrp2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.PwpGrp2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpGrp2' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.PwpGrp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpGrp3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.PwpGrp3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpGrp3' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.PwpGrp3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllowPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.AllowPointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowPoint' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.AllowPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PointExcludeDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.PointExcludeDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointExcludeDiscount' in table 'AcPOSCfgAcDefAcc' is DBNull." &  _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.PointExcludeDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Points() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.PointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PointAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.PointAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointAmount' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.PointAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastPay1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.FastPay1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastPay1' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.FastPay1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastPay2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.FastPay2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastPay2' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.FastPay2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastPay3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.FastPay3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastPay3' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.FastPay3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastPay4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.FastPay4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastPay4' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.FastPay4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastPay5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.FastPay5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastPay5' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.FastPay5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FastPay6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.FastPay6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastPay6' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.FastPay6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card1' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card2' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card3' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card4' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card5' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card1PicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card1PicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card1PicPath' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card1PicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card2PicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card2PicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card2PicPath' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card2PicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card3PicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card3PicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card3PicPath' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card3PicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card4PicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card4PicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card4PicPath' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card4PicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card5PicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card5PicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card5PicPath' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card5PicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherPicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.OtherPicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPicPath' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.OtherPicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card1Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card1AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card1Account' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card1AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Card2Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgAcDefAcc.Card2AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card2Account' in table 'AcPOSCfgAcDefAcc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgAcDefAcc.Card2AccountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

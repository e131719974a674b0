Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInCardModeNull()
            Me(Me.tableAcPOSCfgSysSetting.InCardModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInCardTransactionUrlNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInCardTransactionUrlNull()
            Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncardRegistrationUrlNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncardRegistrationUrlNull()
            Me(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInCardTransactionUrlTestNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlTestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInCardTransactionUrlTestNull()
            Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlTestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncardRegistrationUrlTestNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlTestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncardRegistrationUrlTestNull()
            Me(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlTestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAllowTradeInNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsAllowTradeInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAllowTradeInNull()
            Me(Me.tableAcPOSCfgSysSetting.IsAllowTradeInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInCardTransactionUrlOtherNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlOtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInCardTransactionUrlOtherNull()
            Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShoppe2GoTerminalNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.Shoppe2GoTerminalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShoppe2GoTerminalNull()
            Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoTerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.AcStockIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDShippingNull()
            Me(Me.tableAcPOSCfgSysSetting.AcStockIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.AcStockUOMIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDShippingNull()
            Me(Me.tableAcPOSCfgSysSetting.AcStockUOMIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableShoppe2GoDeliveryAppNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsEnableShoppe2GoDeliveryAppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableShoppe2GoDeliveryAppNull()
            Me(Me.tableAcPOSCfgSysSetting.IsEnableShoppe2GoDeliveryAppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShoppe2GoIsAutoRefreshNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.Shoppe2GoIsAutoRefreshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShoppe2GoIsAutoRefreshNull()
            Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoIsAutoRefreshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShoppe2GoAutoRefreshInNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShoppe2GoAutoRefreshInNull()
            Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShoppe2GoAutoRefreshTimeFormatNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshTimeFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShoppe2GoAutoRefreshTimeFormatNull()
            Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshTimeFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableEInvoiceMYSNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsEnableEInvoiceMYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableEInvoiceMYSNull()
            Me(Me.tableAcPOSCfgSysSetting.IsEnableEInvoiceMYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceMYSEffectiveFromDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveFromDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceMYSEffectiveFromDateNull()
            Me(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveFromDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceMYSEffectiveToDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveToDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceMYSEffectiveToDateNull()
            Me(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveToDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPOSCfgSysTerminalSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPOSCfgSysTerminalSetting As AcPOSCfgSysTerminalSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgSysTerminalSetting = CType(Me.Table,AcPOSCfgSysTerminalSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Terminal() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.TerminalColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDescription1() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsDescription1Column),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPayClose() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsPayCloseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPayClose' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsPayCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.JobNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNo' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.JobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsLinkDrawer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDrawerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLinkDrawer' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDrawerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrawerPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DrawerPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawerPort' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DrawerPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrawerCommand() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DrawerCommandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawerCommand' in table 'AcPOSCfgSysTerminalSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DrawerCommandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsLinkDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLinkDisplay' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Display1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.Display1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Display1' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.Display1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Display2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.Display2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Display2' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.Display2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplayReset() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayResetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayReset' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayResetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplayClose1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayClose1' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplayClose2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayClose2' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplayPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayPort' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceiptPrinting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.ReceiptPrintingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiptPrinting' in table 'AcPOSCfgSysTerminalSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.ReceiptPrintingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartupScreen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.StartupScreenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartupScreen' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.StartupScreenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShutDownWin() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.ShutDownWinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutDownWin' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.ShutDownWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Menu() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.MenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menu' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.MenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OpeningAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.OpeningAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningAmt' in table 'AcPOSCfgSysTerminalSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.OpeningAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintByQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.PrintByQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintByQty' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.PrintByQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardMechantId() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.InCardMechantIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardMechantId' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.InCardMechantIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsBillDisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsBillDiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBillDisc' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsBillDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillDiscExclItemDisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.BillDiscExclItemDiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillDiscExclItemDisc' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.BillDiscExclItemDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardMode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.InCardModeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardMode' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.InCardModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardTransactionUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTransactionUrl' in table 'AcPOSCfgSysSetting' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncardRegistrationUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncardRegistrationUrl' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardTransactionUrlTest() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlTestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTransactionUrlTest' in table 'AcPOSCfgSysSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncardRegistrationUrlTest() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlTestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncardRegistrationUrlTest' in table 'AcPOSCfgSysSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IncardRegistrationUrlTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowTradeIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsAllowTradeInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowTradeIn' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsAllowTradeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardTransactionUrlOther() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTransactionUrlOther' in table 'AcPOSCfgSysSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.InCardTransactionUrlOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Shoppe2GoTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shoppe2GoTerminal' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableShoppe2GoDeliveryApp() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsEnableShoppe2GoDeliveryAppColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableShoppe2GoDeliveryApp' in table 'AcPOSCfgSysSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsEnableShoppe2GoDeliveryAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Shoppe2GoIsAutoRefresh() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoIsAutoRefreshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shoppe2GoIsAutoRefresh' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoIsAutoRefreshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Shoppe2GoAutoRefreshIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shoppe2GoAutoRefreshIn' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Shoppe2GoAutoRefreshTimeFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshTimeFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shoppe2GoAutoRefreshTimeFormat' in table 'AcPOSCfgSysSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.Shoppe2GoAutoRefreshTimeFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsEnableEInvoiceMYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableEInvoiceMYS' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMYSEffectiveFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMYSEffectiveFromDate' in table 'AcPOSCfgSysSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMYSEffectiveToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceMYSEffectiveToDate' in table 'AcPOSCfgSysSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.EInvoiceMYSEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownCounterNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.DownCounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownCounterNull()
            Me(Me.tableAcPOSCfgSysSetting.DownCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownportNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.DownportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownportNull()
            Me(Me.tableAcPOSCfgSysSetting.DownportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownDbNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.DownDbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownDbNameNull()
            Me(Me.tableAcPOSCfgSysSetting.DownDbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownUserNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.DownUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownUserNameNull()
            Me(Me.tableAcPOSCfgSysSetting.DownUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.DownPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownPasswordNull()
            Me(Me.tableAcPOSCfgSysSetting.DownPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpCounterNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.UpCounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpCounterNull()
            Me(Me.tableAcPOSCfgSysSetting.UpCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpHostNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.UpHostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpHostNull()
            Me(Me.tableAcPOSCfgSysSetting.UpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpPortNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.UpPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpPortNull()
            Me(Me.tableAcPOSCfgSysSetting.UpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpDbNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.UpDbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpDbNameNull()
            Me(Me.tableAcPOSCfgSysSetting.UpDbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpUserNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.UpUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpUserNameNull()
            Me(Me.tableAcPOSCfgSysSetting.UpUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.UpPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpPasswordNull()
            Me(Me.tableAcPOSCfgSysSetting.UpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKioskPassMainNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.KioskPassMainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKioskPassMainNull()
            Me(Me.tableAcPOSCfgSysSetting.KioskPassMainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKioskPassExitNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.KioskPassExitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKioskPassExitNull()
            Me(Me.tableAcPOSCfgSysSetting.KioskPassExitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsRoundCentNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsRoundCentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsRoundCentNull()
            Me(Me.tableAcPOSCfgSysSetting.IsRoundCentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsPayPrintMultiNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsPayPrintMultiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsPayPrintMultiNull()
            Me(Me.tableAcPOSCfgSysSetting.IsPayPrintMultiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsTableNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsTableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsTableNull()
            Me(Me.tableAcPOSCfgSysSetting.IsTableColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoldPrintMulti() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.HoldPrintMultiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoldPrintMulti' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.HoldPrintMultiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoldPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.HoldPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoldPrint' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.HoldPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.TaxTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPromptHold() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsPromptHoldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPromptHold' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsPromptHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tax1TakeAway() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.Tax1TakeAwayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1TakeAway' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.Tax1TakeAwayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UserTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserTime' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UserTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.MemberTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberTime' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.MemberTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.TranTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranTable' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.TranTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIncludeTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.ItemIncludeTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemIncludeTax' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.ItemIncludeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrawerCreditCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DrawerCreditCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawerCreditCard' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DrawerCreditCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrawerCashInOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DrawerCashInOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawerCashInOut' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DrawerCashInOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrawerCashCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DrawerCashCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawerCashCount' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DrawerCashCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DelHoldControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DelHoldControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelHoldControl' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DelHoldControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlertPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.AlertPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlertPrice' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.AlertPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidateTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.ValidateTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValidateTable' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.ValidateTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KitchenWaitTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KitchenWaitTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenWaitTime' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KitchenWaitTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KitchenProgressTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KitchenProgressTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenProgressTime' in table 'AcPOSCfgSysSetting' is DBNull" &  _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KitchenProgressTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KitchenWaitLstPrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KitchenWaitLstPrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenWaitLstPrint' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KitchenWaitLstPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KitchenPrgLstPrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KitchenPrgLstPrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenPrgLstPrint' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KitchenPrgLstPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KitchenWaitLstOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KitchenWaitLstOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenWaitLstOrder' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KitchenWaitLstOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AddUserToSM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.AddUserToSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddUserToSM' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.AddUserToSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserToSm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UserToSmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserToSm' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UserToSmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtyHoldControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.QtyHoldControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyHoldControl' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.QtyHoldControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplayLogo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DisplayLogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayLogo' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DisplayLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScrollText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.ScrollTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScrollText' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.ScrollTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCrCardDualReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsCrCardDualReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCrCardDualReceipt' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsCrCardDualReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChgLastQtyControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.ChgLastQtyControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgLastQtyControl' in table 'AcPOSCfgSysSetting' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.ChgLastQtyControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCtrlReserveTblBef() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsCtrlReserveTblBefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCtrlReserveTblBef' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsCtrlReserveTblBefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCtrlReserveTblAft() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsCtrlReserveTblAftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCtrlReserveTblAft' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsCtrlReserveTblAftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeReserveBef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.TimeReserveBefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeReserveBef' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.TimeReserveBefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeReserveAft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.TimeReserveAftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeReserveAft' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.TimeReserveAftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KitchenSendItemAfterPay() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KitchenSendItemAfterPayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenSendItemAfterPay' in table 'AcPOSCfgSysSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KitchenSendItemAfterPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemPurQtyPerDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.MemPurQtyPerDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemPurQtyPerDay' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.MemPurQtyPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMemPurQtyPerDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsMemPurQtyPerDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMemPurQtyPerDay' in table 'AcPOSCfgSysSetting' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsMemPurQtyPerDayColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

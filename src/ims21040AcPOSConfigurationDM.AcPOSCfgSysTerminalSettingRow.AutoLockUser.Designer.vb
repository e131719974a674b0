Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysTerminalSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoLockUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.AutoLockUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLockUser' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.AutoLockUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRetail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsRetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRetail' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsRetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Printer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.PrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsLinkScreenDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkScreenDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsLinkScreenDisplay' in table 'AcPOSCfgSysTerminalSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkScreenDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisPlayPosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.DisPlayPositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisPlayPosition' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.DisPlayPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsScanPrintCut() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsScanPrintCutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsScanPrintCut' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsScanPrintCutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScanPaperFeed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.ScanPaperFeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScanPaperFeed' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.ScanPaperFeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeAttendLoginPwdType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.TimeAttendLoginPwdTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAttendLoginPwdType' in table 'AcPOSCfgSysTerminalSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.TimeAttendLoginPwdTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAdvTimeAttendType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsAdvTimeAttendTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAdvTimeAttendType' in table 'AcPOSCfgSysTerminalSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsAdvTimeAttendTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsKioskVisibleQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsKioskVisibleQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsKioskVisibleQty' in table 'AcPOSCfgSysTerminalSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsKioskVisibleQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sDisplayManualSetting() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayManualSettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sDisplayManualSetting' in table 'AcPOSCfgSysTerminalSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayManualSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sDisplayBaudRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayBaudRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sDisplayBaudRate' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayBaudRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sDisplayDataBit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayDataBitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sDisplayDataBit' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayDataBitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sDisplayStopBit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayStopBitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sDisplayStopBit' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayStopBitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLIsLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLIsLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLIsLink' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLIsLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLComPortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLComPortName' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLComPortBaudRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortBaudRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLComPortBaudRate' in table 'AcPOSCfgSysTerminalSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortBaudRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLComPortDataBits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortDataBitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLComPortDataBits' in table 'AcPOSCfgSysTerminalSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortDataBitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLComPortStopBits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortStopBitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLComPortStopBits' in table 'AcPOSCfgSysTerminalSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortStopBitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLComPortParity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortParityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLComPortParity' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortParityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLComPortFlowControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortFlowControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLComPortFlowControl' in table 'AcPOSCfgSysTerminalSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLComPortFlowControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLBankCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLBankChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLBankCharges' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLBankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GHLTransactionResponseTimeOut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.GHLTransactionResponseTimeOutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHLTransactionResponseTimeOut' in table 'AcPOSCfgSysTerminalS"& _ 
                            "etting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.GHLTransactionResponseTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sPromptMultiReceiptRep() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sPromptMultiReceiptRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sPromptMultiReceiptRep' in table 'AcPOSCfgSysTerminalSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sPromptMultiReceiptRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsUseFloorPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsUseFloorPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsUseFloorPlan' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsUseFloorPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsUseOpenCounter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsUseOpenCounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsUseOpenCounter' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsUseOpenCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsOpenDrawerAfterOpen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsOpenDrawerAfterOpenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsOpenDrawerAfterOpen' in table 'AcPOSCfgSysTerminalSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsOpenDrawerAfterOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsOpenDrawerAfterClose() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsOpenDrawerAfterCloseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsOpenDrawerAfterClose' in table 'AcPOSCfgSysTerminalSetting'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsOpenDrawerAfterCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintDailySummary() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDailySummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintDailySummary' in table 'AcPOSCfgSysTerminalSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDailySummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintDailyDetail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDailyDetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintDailyDetail' in table 'AcPOSCfgSysTerminalSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDailyDetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDailyDetailOrderBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.iDailyDetailOrderByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDailyDetailOrderBy' in table 'AcPOSCfgSysTerminalSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.iDailyDetailOrderByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDailyDetailThenBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.iDailyDetailThenByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDailyDetailThenBy' in table 'AcPOSCfgSysTerminalSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.iDailyDetailThenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintDailyCollection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDailyCollectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintDailyCollection' in table 'AcPOSCfgSysTerminalSetting'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDailyCollectionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

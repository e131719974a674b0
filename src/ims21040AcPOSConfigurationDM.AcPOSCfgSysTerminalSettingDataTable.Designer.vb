Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysTerminalSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysTerminalSettingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDailyDetailOrderByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDailyDetailOrderBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDailyDetailThenByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDailyDetailThenBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintDailyCollectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintDailyCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintRefund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintDepositCollectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintDepositCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsUseCashCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsUseCashCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintCashCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintCashCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCounterStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCounterStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterOpenByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounterOpenBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterOpenTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounterOpenTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterCloseByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounterCloseBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterCloseTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounterCloseTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterOpenAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounterOpenAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsForceCashCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsForceCashCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CounterPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounterPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintEODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintEOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardTerminalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardTerminalId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardSecureCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardSecureCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sDisplayParityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsDisplayParity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardMacAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardMacAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProgramNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProgramParamValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramParamValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPOSCfgSysTerminalSettingRow
            Get
                Return CType(Me.Rows(index),AcPOSCfgSysTerminalSettingRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPOSCfgSysTerminalSettingRow(ByVal row As AcPOSCfgSysTerminalSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPOSCfgSysTerminalSettingRow( _
                    ByVal AcClientSocketID As String,  _
                    ByVal Terminal As String,  _
                    ByVal IsDescription1 As String,  _
                    ByVal IsPayClose As String,  _
                    ByVal JobNo As String,  _
                    ByVal IsLinkDrawer As String,  _
                    ByVal DrawerPort As String,  _
                    ByVal DrawerCommand As String,  _
                    ByVal IsLinkDisplay As String,  _
                    ByVal Display1 As String,  _
                    ByVal Display2 As String,  _
                    ByVal DisplayReset As Integer,  _
                    ByVal DisplayClose1 As String,  _
                    ByVal DisplayClose2 As String,  _
                    ByVal DisplayPort As String,  _
                    ByVal ReceiptPrinting As Integer,  _
                    ByVal StartupScreen As Integer,  _
                    ByVal ShutDownWin As String,  _
                    ByVal Menu As String,  _
                    ByVal OpeningAmt As Decimal,  _
                    ByVal AutoLockUser As String,  _
                    ByVal IsRetail As String,  _
                    ByVal Printer As String,  _
                    ByVal IsLinkScreenDisplay As String,  _
                    ByVal DisPlayPosition As Integer,  _
                    ByVal IsScanPrintCut As String,  _
                    ByVal ScanPaperFeed As Integer,  _
                    ByVal TimeAttendLoginPwdType As String,  _
                    ByVal IsAdvTimeAttendType As String,  _
                    ByVal IsKioskVisibleQty As String,  _
                    ByVal sDisplayManualSetting As String,  _
                    ByVal sDisplayBaudRate As String,  _
                    ByVal sDisplayDataBit As String,  _
                    ByVal sDisplayStopBit As String,  _
                    ByVal GHLIsLink As String,  _
                    ByVal GHLComPortName As String,  _
                    ByVal GHLComPortBaudRate As String,  _
                    ByVal GHLComPortDataBits As String,  _
                    ByVal GHLComPortStopBits As String,  _
                    ByVal GHLComPortParity As String,  _
                    ByVal GHLComPortFlowControl As String,  _
                    ByVal GHLBankCharges As Decimal,  _
                    ByVal GHLTransactionResponseTimeOut As Decimal,  _
                    ByVal sPromptMultiReceiptRep As String,  _
                    ByVal sIsUseFloorPlan As String,  _
                    ByVal sIsUseOpenCounter As String,  _
                    ByVal sIsOpenDrawerAfterOpen As String,  _
                    ByVal sIsOpenDrawerAfterClose As String,  _
                    ByVal sIsPrintDailySummary As String,  _
                    ByVal sIsPrintDailyDetail As String,  _
                    ByVal iDailyDetailOrderBy As Integer,  _
                    ByVal iDailyDetailThenBy As Integer,  _
                    ByVal sIsPrintDailyCollection As String,  _
                    ByVal sIsPrintRefund As String,  _
                    ByVal sIsPrintDepositCollection As String,  _
                    ByVal sIsUseCashCount As String,  _
                    ByVal sIsPrintCashCount As String,  _
                    ByVal sCounterStatus As String,  _
                    ByVal CounterOpenBy As String,  _
                    ByVal CounterOpenTime As Date,  _
                    ByVal CounterCloseBy As String,  _
                    ByVal CounterCloseTime As Date,  _
                    ByVal CounterOpenAmount As Decimal,  _
                    ByVal IsForceCashCount As String,  _
                    ByVal CounterPrefix As String,  _
                    ByVal sIsPrintEOD As String,  _
                    ByVal InCardTerminalId As String,  _
                    ByVal InCardSecureCode As String,  _
                    ByVal sDisplayParity As String,  _
                    ByVal InCardMacAddress As String,  _
                    ByVal ProgramName As String,  _
                    ByVal ProgramParamValue As String) As AcPOSCfgSysTerminalSettingRow
            Dim rowAcPOSCfgSysTerminalSettingRow As AcPOSCfgSysTerminalSettingRow = CType(Me.NewRow,AcPOSCfgSysTerminalSettingRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketID, Terminal, IsDescription1, IsPayClose, JobNo, IsLinkDrawer, DrawerPort, DrawerCommand, IsLinkDisplay, Display1, Display2, DisplayReset, DisplayClose1, DisplayClose2, DisplayPort, ReceiptPrinting, StartupScreen, ShutDownWin, Menu, OpeningAmt, AutoLockUser, IsRetail, Printer, IsLinkScreenDisplay, DisPlayPosition, IsScanPrintCut, ScanPaperFeed, TimeAttendLoginPwdType, IsAdvTimeAttendType, IsKioskVisibleQty, sDisplayManualSetting, sDisplayBaudRate, sDisplayDataBit, sDisplayStopBit, GHLIsLink, GHLComPortName, GHLComPortBaudRate, GHLComPortDataBits, GHLComPortStopBits, GHLComPortParity, GHLComPortFlowControl, GHLBankCharges, GHLTransactionResponseTimeOut, sPromptMultiReceiptRep, sIsUseFloorPlan, sIsUseOpenCounter, sIsOpenDrawerAfterOpen, sIsOpenDrawerAfterClose, sIsPrintDailySummary, sIsPrintDailyDetail, iDailyDetailOrderBy, iDailyDetailThenBy, sIsPrintDailyCollection, sIsPrintRefund, sIsPrintDepositCollection, sIsUseCashCount, sIsPrintCashCount, sCounterStatus, CounterOpenBy, CounterOpenTime, CounterCloseBy, CounterCloseTime, CounterOpenAmount, IsForceCashCount, CounterPrefix, sIsPrintEOD, InCardTerminalId, InCardSecureCode, sDisplayParity, InCardMacAddress, ProgramName, ProgramParamValue}
            rowAcPOSCfgSysTerminalSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPOSCfgSysTerminalSettingRow)
            Return rowAcPOSCfgSysTerminalSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcClientSocketIDTerminal(ByVal AcClientSocketID As String, ByVal Terminal As String) As AcPOSCfgSysTerminalSettingRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketID, Terminal}),AcPOSCfgSysTerminalSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPOSCfgSysTerminalSettingDataTable = CType(MyBase.Clone,AcPOSCfgSysTerminalSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPOSCfgSysTerminalSettingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcClientSocketID = MyBase.Columns("AcClientSocketID")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnIsDescription1 = MyBase.Columns("IsDescription1")
            Me.columnIsPayClose = MyBase.Columns("IsPayClose")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnIsLinkDrawer = MyBase.Columns("IsLinkDrawer")
            Me.columnDrawerPort = MyBase.Columns("DrawerPort")
            Me.columnDrawerCommand = MyBase.Columns("DrawerCommand")
            Me.columnIsLinkDisplay = MyBase.Columns("IsLinkDisplay")
            Me.columnDisplay1 = MyBase.Columns("Display1")
            Me.columnDisplay2 = MyBase.Columns("Display2")
            Me.columnDisplayReset = MyBase.Columns("DisplayReset")
            Me.columnDisplayClose1 = MyBase.Columns("DisplayClose1")
            Me.columnDisplayClose2 = MyBase.Columns("DisplayClose2")
            Me.columnDisplayPort = MyBase.Columns("DisplayPort")
            Me.columnReceiptPrinting = MyBase.Columns("ReceiptPrinting")
            Me.columnStartupScreen = MyBase.Columns("StartupScreen")
            Me.columnShutDownWin = MyBase.Columns("ShutDownWin")
            Me.columnMenu = MyBase.Columns("Menu")
            Me.columnOpeningAmt = MyBase.Columns("OpeningAmt")
            Me.columnAutoLockUser = MyBase.Columns("AutoLockUser")
            Me.columnIsRetail = MyBase.Columns("IsRetail")
            Me.columnPrinter = MyBase.Columns("Printer")
            Me.columnIsLinkScreenDisplay = MyBase.Columns("IsLinkScreenDisplay")
            Me.columnDisPlayPosition = MyBase.Columns("DisPlayPosition")
            Me.columnIsScanPrintCut = MyBase.Columns("IsScanPrintCut")
            Me.columnScanPaperFeed = MyBase.Columns("ScanPaperFeed")
            Me.columnTimeAttendLoginPwdType = MyBase.Columns("TimeAttendLoginPwdType")
            Me.columnIsAdvTimeAttendType = MyBase.Columns("IsAdvTimeAttendType")
            Me.columnIsKioskVisibleQty = MyBase.Columns("IsKioskVisibleQty")
            Me.columnsDisplayManualSetting = MyBase.Columns("sDisplayManualSetting")
            Me.columnsDisplayBaudRate = MyBase.Columns("sDisplayBaudRate")
            Me.columnsDisplayDataBit = MyBase.Columns("sDisplayDataBit")
            Me.columnsDisplayStopBit = MyBase.Columns("sDisplayStopBit")
            Me.columnGHLIsLink = MyBase.Columns("GHLIsLink")
            Me.columnGHLComPortName = MyBase.Columns("GHLComPortName")
            Me.columnGHLComPortBaudRate = MyBase.Columns("GHLComPortBaudRate")
            Me.columnGHLComPortDataBits = MyBase.Columns("GHLComPortDataBits")
            Me.columnGHLComPortStopBits = MyBase.Columns("GHLComPortStopBits")
            Me.columnGHLComPortParity = MyBase.Columns("GHLComPortParity")
            Me.columnGHLComPortFlowControl = MyBase.Columns("GHLComPortFlowControl")
            Me.columnGHLBankCharges = MyBase.Columns("GHLBankCharges")
            Me.columnGHLTransactionResponseTimeOut = MyBase.Columns("GHLTransactionResponseTimeOut")
            Me.columnsPromptMultiReceiptRep = MyBase.Columns("sPromptMultiReceiptRep")
            Me.columnsIsUseFloorPlan = MyBase.Columns("sIsUseFloorPlan")
            Me.columnsIsUseOpenCounter = MyBase.Columns("sIsUseOpenCounter")
            Me.columnsIsOpenDrawerAfterOpen = MyBase.Columns("sIsOpenDrawerAfterOpen")
            Me.columnsIsOpenDrawerAfterClose = MyBase.Columns("sIsOpenDrawerAfterClose")
            Me.columnsIsPrintDailySummary = MyBase.Columns("sIsPrintDailySummary")
            Me.columnsIsPrintDailyDetail = MyBase.Columns("sIsPrintDailyDetail")
            Me.columniDailyDetailOrderBy = MyBase.Columns("iDailyDetailOrderBy")
            Me.columniDailyDetailThenBy = MyBase.Columns("iDailyDetailThenBy")
            Me.columnsIsPrintDailyCollection = MyBase.Columns("sIsPrintDailyCollection")
            Me.columnsIsPrintRefund = MyBase.Columns("sIsPrintRefund")
            Me.columnsIsPrintDepositCollection = MyBase.Columns("sIsPrintDepositCollection")
            Me.columnsIsUseCashCount = MyBase.Columns("sIsUseCashCount")
            Me.columnsIsPrintCashCount = MyBase.Columns("sIsPrintCashCount")
            Me.columnsCounterStatus = MyBase.Columns("sCounterStatus")
            Me.columnCounterOpenBy = MyBase.Columns("CounterOpenBy")
            Me.columnCounterOpenTime = MyBase.Columns("CounterOpenTime")
            Me.columnCounterCloseBy = MyBase.Columns("CounterCloseBy")
            Me.columnCounterCloseTime = MyBase.Columns("CounterCloseTime")
            Me.columnCounterOpenAmount = MyBase.Columns("CounterOpenAmount")
            Me.columnIsForceCashCount = MyBase.Columns("IsForceCashCount")
            Me.columnCounterPrefix = MyBase.Columns("CounterPrefix")
            Me.columnsIsPrintEOD = MyBase.Columns("sIsPrintEOD")
            Me.columnInCardTerminalId = MyBase.Columns("InCardTerminalId")
            Me.columnInCardSecureCode = MyBase.Columns("InCardSecureCode")
            Me.columnsDisplayParity = MyBase.Columns("sDisplayParity")
            Me.columnInCardMacAddress = MyBase.Columns("InCardMacAddress")
            Me.columnProgramName = MyBase.Columns("ProgramName")
            Me.columnProgramParamValue = MyBase.Columns("ProgramParamValue")
        End Sub
        
    End Class
    
End Class

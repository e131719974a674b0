Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysTerminalSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysTerminalSettingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcClientSocketID = New Global.System.Data.DataColumn("AcClientSocketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketID)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnIsDescription1 = New Global.System.Data.DataColumn("IsDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDescription1)
            Me.columnIsPayClose = New Global.System.Data.DataColumn("IsPayClose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPayClose)
            Me.columnJobNo = New Global.System.Data.DataColumn("JobNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNo)
            Me.columnIsLinkDrawer = New Global.System.Data.DataColumn("IsLinkDrawer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLinkDrawer)
            Me.columnDrawerPort = New Global.System.Data.DataColumn("DrawerPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerPort)
            Me.columnDrawerCommand = New Global.System.Data.DataColumn("DrawerCommand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCommand)
            Me.columnIsLinkDisplay = New Global.System.Data.DataColumn("IsLinkDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLinkDisplay)
            Me.columnDisplay1 = New Global.System.Data.DataColumn("Display1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplay1)
            Me.columnDisplay2 = New Global.System.Data.DataColumn("Display2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplay2)
            Me.columnDisplayReset = New Global.System.Data.DataColumn("DisplayReset", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayReset)
            Me.columnDisplayClose1 = New Global.System.Data.DataColumn("DisplayClose1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayClose1)
            Me.columnDisplayClose2 = New Global.System.Data.DataColumn("DisplayClose2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayClose2)
            Me.columnDisplayPort = New Global.System.Data.DataColumn("DisplayPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayPort)
            Me.columnReceiptPrinting = New Global.System.Data.DataColumn("ReceiptPrinting", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptPrinting)
            Me.columnStartupScreen = New Global.System.Data.DataColumn("StartupScreen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartupScreen)
            Me.columnShutDownWin = New Global.System.Data.DataColumn("ShutDownWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutDownWin)
            Me.columnMenu = New Global.System.Data.DataColumn("Menu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenu)
            Me.columnOpeningAmt = New Global.System.Data.DataColumn("OpeningAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningAmt)
            Me.columnAutoLockUser = New Global.System.Data.DataColumn("AutoLockUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLockUser)
            Me.columnIsRetail = New Global.System.Data.DataColumn("IsRetail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRetail)
            Me.columnPrinter = New Global.System.Data.DataColumn("Printer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter)
            Me.columnIsLinkScreenDisplay = New Global.System.Data.DataColumn("IsLinkScreenDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsLinkScreenDisplay)
            Me.columnDisPlayPosition = New Global.System.Data.DataColumn("DisPlayPosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisPlayPosition)
            Me.columnIsScanPrintCut = New Global.System.Data.DataColumn("IsScanPrintCut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsScanPrintCut)
            Me.columnScanPaperFeed = New Global.System.Data.DataColumn("ScanPaperFeed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScanPaperFeed)
            Me.columnTimeAttendLoginPwdType = New Global.System.Data.DataColumn("TimeAttendLoginPwdType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeAttendLoginPwdType)
            Me.columnIsAdvTimeAttendType = New Global.System.Data.DataColumn("IsAdvTimeAttendType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAdvTimeAttendType)
            Me.columnIsKioskVisibleQty = New Global.System.Data.DataColumn("IsKioskVisibleQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsKioskVisibleQty)
            Me.columnsDisplayManualSetting = New Global.System.Data.DataColumn("sDisplayManualSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsDisplayManualSetting)
            Me.columnsDisplayBaudRate = New Global.System.Data.DataColumn("sDisplayBaudRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsDisplayBaudRate)
            Me.columnsDisplayDataBit = New Global.System.Data.DataColumn("sDisplayDataBit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsDisplayDataBit)
            Me.columnsDisplayStopBit = New Global.System.Data.DataColumn("sDisplayStopBit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsDisplayStopBit)
            Me.columnGHLIsLink = New Global.System.Data.DataColumn("GHLIsLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLIsLink)
            Me.columnGHLComPortName = New Global.System.Data.DataColumn("GHLComPortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLComPortName)
            Me.columnGHLComPortBaudRate = New Global.System.Data.DataColumn("GHLComPortBaudRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLComPortBaudRate)
            Me.columnGHLComPortDataBits = New Global.System.Data.DataColumn("GHLComPortDataBits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLComPortDataBits)
            Me.columnGHLComPortStopBits = New Global.System.Data.DataColumn("GHLComPortStopBits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLComPortStopBits)
            Me.columnGHLComPortParity = New Global.System.Data.DataColumn("GHLComPortParity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLComPortParity)
            Me.columnGHLComPortFlowControl = New Global.System.Data.DataColumn("GHLComPortFlowControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLComPortFlowControl)
            Me.columnGHLBankCharges = New Global.System.Data.DataColumn("GHLBankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLBankCharges)
            Me.columnGHLTransactionResponseTimeOut = New Global.System.Data.DataColumn("GHLTransactionResponseTimeOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHLTransactionResponseTimeOut)
            Me.columnsPromptMultiReceiptRep = New Global.System.Data.DataColumn("sPromptMultiReceiptRep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsPromptMultiReceiptRep)
            Me.columnsIsUseFloorPlan = New Global.System.Data.DataColumn("sIsUseFloorPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsUseFloorPlan)
            Me.columnsIsUseOpenCounter = New Global.System.Data.DataColumn("sIsUseOpenCounter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsUseOpenCounter)
            Me.columnsIsOpenDrawerAfterOpen = New Global.System.Data.DataColumn("sIsOpenDrawerAfterOpen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsOpenDrawerAfterOpen)
            Me.columnsIsOpenDrawerAfterClose = New Global.System.Data.DataColumn("sIsOpenDrawerAfterClose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsOpenDrawerAfterClose)
            Me.columnsIsPrintDailySummary = New Global.System.Data.DataColumn("sIsPrintDailySummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintDailySummary)
            Me.columnsIsPrintDailyDetail = New Global.System.Data.DataColumn("sIsPrintDailyDetail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintDailyDetail)
            Me.columniDailyDetailOrderBy = New Global.System.Data.DataColumn("iDailyDetailOrderBy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDailyDetailOrderBy)
            Me.columniDailyDetailThenBy = New Global.System.Data.DataColumn("iDailyDetailThenBy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDailyDetailThenBy)
            Me.columnsIsPrintDailyCollection = New Global.System.Data.DataColumn("sIsPrintDailyCollection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintDailyCollection)
            Me.columnsIsPrintRefund = New Global.System.Data.DataColumn("sIsPrintRefund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintRefund)
            Me.columnsIsPrintDepositCollection = New Global.System.Data.DataColumn("sIsPrintDepositCollection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintDepositCollection)
            Me.columnsIsUseCashCount = New Global.System.Data.DataColumn("sIsUseCashCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsUseCashCount)
            Me.columnsIsPrintCashCount = New Global.System.Data.DataColumn("sIsPrintCashCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintCashCount)
            Me.columnsCounterStatus = New Global.System.Data.DataColumn("sCounterStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCounterStatus)
            Me.columnCounterOpenBy = New Global.System.Data.DataColumn("CounterOpenBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterOpenBy)
            Me.columnCounterOpenTime = New Global.System.Data.DataColumn("CounterOpenTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterOpenTime)
            Me.columnCounterCloseBy = New Global.System.Data.DataColumn("CounterCloseBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterCloseBy)
            Me.columnCounterCloseTime = New Global.System.Data.DataColumn("CounterCloseTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterCloseTime)
            Me.columnCounterOpenAmount = New Global.System.Data.DataColumn("CounterOpenAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterOpenAmount)
            Me.columnIsForceCashCount = New Global.System.Data.DataColumn("IsForceCashCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForceCashCount)
            Me.columnCounterPrefix = New Global.System.Data.DataColumn("CounterPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounterPrefix)
            Me.columnsIsPrintEOD = New Global.System.Data.DataColumn("sIsPrintEOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsPrintEOD)
            Me.columnInCardTerminalId = New Global.System.Data.DataColumn("InCardTerminalId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTerminalId)
            Me.columnInCardSecureCode = New Global.System.Data.DataColumn("InCardSecureCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardSecureCode)
            Me.columnsDisplayParity = New Global.System.Data.DataColumn("sDisplayParity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsDisplayParity)
            Me.columnInCardMacAddress = New Global.System.Data.DataColumn("InCardMacAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardMacAddress)
            Me.columnProgramName = New Global.System.Data.DataColumn("ProgramName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramName)
            Me.columnProgramParamValue = New Global.System.Data.DataColumn("ProgramParamValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramParamValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPOSCfgSysTerminalSetting", New Global.System.Data.DataColumn() {Me.columnAcClientSocketID, Me.columnTerminal}, true))
            Me.columnAcClientSocketID.AllowDBNull = false
            Me.columnAcClientSocketID.MaxLength = 40
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.MaxLength = 50
            Me.columnIsDescription1.AllowDBNull = false
            Me.columnIsDescription1.MaxLength = 1
            Me.columnIsPayClose.MaxLength = 1
            Me.columnJobNo.MaxLength = 10
            Me.columnIsLinkDrawer.MaxLength = 1
            Me.columnDrawerPort.MaxLength = 10
            Me.columnDrawerCommand.MaxLength = 50
            Me.columnIsLinkDisplay.MaxLength = 1
            Me.columnDisplay1.MaxLength = 50
            Me.columnDisplay2.MaxLength = 50
            Me.columnDisplayClose1.MaxLength = 50
            Me.columnDisplayClose2.MaxLength = 50
            Me.columnDisplayPort.MaxLength = 10
            Me.columnShutDownWin.MaxLength = 1
            Me.columnMenu.MaxLength = 50
            Me.columnAutoLockUser.MaxLength = 1
            Me.columnIsRetail.MaxLength = 1
            Me.columnPrinter.MaxLength = 1
            Me.columnIsLinkScreenDisplay.MaxLength = 1
            Me.columnIsScanPrintCut.MaxLength = 1
            Me.columnTimeAttendLoginPwdType.MaxLength = 1
            Me.columnIsAdvTimeAttendType.MaxLength = 1
            Me.columnIsKioskVisibleQty.MaxLength = 1
            Me.columnsDisplayManualSetting.MaxLength = 1
            Me.columnsDisplayBaudRate.MaxLength = 10
            Me.columnsDisplayDataBit.MaxLength = 10
            Me.columnsDisplayStopBit.MaxLength = 10
            Me.columnGHLIsLink.MaxLength = 1
            Me.columnGHLComPortName.MaxLength = 5
            Me.columnGHLComPortBaudRate.MaxLength = 10
            Me.columnGHLComPortDataBits.MaxLength = 5
            Me.columnGHLComPortStopBits.MaxLength = 5
            Me.columnGHLComPortParity.MaxLength = 10
            Me.columnGHLComPortFlowControl.MaxLength = 10
            Me.columnsPromptMultiReceiptRep.MaxLength = 1
            Me.columnsIsUseFloorPlan.MaxLength = 1
            Me.columnsIsUseOpenCounter.MaxLength = 1
            Me.columnsIsOpenDrawerAfterOpen.MaxLength = 1
            Me.columnsIsOpenDrawerAfterClose.MaxLength = 1
            Me.columnsIsPrintDailySummary.MaxLength = 1
            Me.columnsIsPrintDailyDetail.MaxLength = 1
            Me.columnsIsPrintDailyCollection.MaxLength = 1
            Me.columnsIsPrintRefund.MaxLength = 1
            Me.columnsIsPrintDepositCollection.MaxLength = 1
            Me.columnsIsUseCashCount.MaxLength = 1
            Me.columnsIsPrintCashCount.MaxLength = 1
            Me.columnsCounterStatus.MaxLength = 1
            Me.columnCounterOpenBy.MaxLength = 10
            Me.columnCounterCloseBy.MaxLength = 10
            Me.columnIsForceCashCount.MaxLength = 1
            Me.columnCounterPrefix.MaxLength = 10
            Me.columnsIsPrintEOD.MaxLength = 1
            Me.columnInCardTerminalId.MaxLength = 20
            Me.columnInCardSecureCode.MaxLength = 20
            Me.columnsDisplayParity.MaxLength = 10
            Me.columnInCardMacAddress.MaxLength = 60
            Me.columnProgramName.Caption = "Program Name"
            Me.columnProgramName.MaxLength = 20
            Me.columnProgramParamValue.Caption = "Program Param Value"
            Me.columnProgramParamValue.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPOSCfgSysTerminalSettingRow() As AcPOSCfgSysTerminalSettingRow
            Return CType(Me.NewRow,AcPOSCfgSysTerminalSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPOSCfgSysTerminalSettingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPOSCfgSysTerminalSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPOSCfgSysTerminalSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalSettingRowChanged(Me, New AcPOSCfgSysTerminalSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPOSCfgSysTerminalSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalSettingRowChanging(Me, New AcPOSCfgSysTerminalSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPOSCfgSysTerminalSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalSettingRowDeleted(Me, New AcPOSCfgSysTerminalSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPOSCfgSysTerminalSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysTerminalSettingRowDeleting(Me, New AcPOSCfgSysTerminalSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysTerminalSettingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPOSCfgSysTerminalSettingRow(ByVal row As AcPOSCfgSysTerminalSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims21040AcPOSConfigurationDM = New ims21040AcPOSConfigurationDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPOSCfgSysTerminalSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcClientSocketRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcClientSocket As AcClientSocketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcClientSocket = CType(Me.Table,AcClientSocketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcClientSocket.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocket.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketDesc() As String
            Get
                Return CType(Me(Me.tableAcClientSocket.AcClientSocketDescColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocket.AcClientSocketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcClientSocket.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocket.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcClientSocket.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocket.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocket.TerminalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalID' in table 'AcClientSocket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocket.TerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoRunInMinute() As Decimal
            Get
                Return CType(Me(Me.tableAcClientSocket.AutoRunInMinuteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcClientSocket.AutoRunInMinuteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoRun() As String
            Get
                Return CType(Me(Me.tableAcClientSocket.IsAutoRunColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocket.IsAutoRunColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

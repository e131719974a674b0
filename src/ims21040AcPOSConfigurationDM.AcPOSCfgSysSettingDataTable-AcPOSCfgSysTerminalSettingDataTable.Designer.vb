Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysSettingRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPOSCfgSysSettingRow() As AcPOSCfgSysSettingRow
            Return CType(Me.NewRow,AcPOSCfgSysSettingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPOSCfgSysSettingRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPOSCfgSysSettingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPOSCfgSysSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysSettingRowChanged(Me, New AcPOSCfgSysSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysSettingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPOSCfgSysSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysSettingRowChanging(Me, New AcPOSCfgSysSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysSettingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPOSCfgSysSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysSettingRowDeleted(Me, New AcPOSCfgSysSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysSettingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPOSCfgSysSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPOSCfgSysSettingRowDeleting(Me, New AcPOSCfgSysSettingRowChangeEvent(CType(e.Row,AcPOSCfgSysSettingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPOSCfgSysSettingRow(ByVal row As AcPOSCfgSysSettingRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21040AcPOSConfigurationDM = New ims21040AcPOSConfigurationDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPOSCfgSysSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPOSCfgSysTerminalSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysTerminalSettingRow)

        Private columnAcClientSocketID As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnIsDescription1 As Global.System.Data.DataColumn

        Private columnIsPayClose As Global.System.Data.DataColumn

        Private columnJobNo As Global.System.Data.DataColumn

        Private columnIsLinkDrawer As Global.System.Data.DataColumn

        Private columnDrawerPort As Global.System.Data.DataColumn

        Private columnDrawerCommand As Global.System.Data.DataColumn

        Private columnIsLinkDisplay As Global.System.Data.DataColumn

        Private columnDisplay1 As Global.System.Data.DataColumn

        Private columnDisplay2 As Global.System.Data.DataColumn

        Private columnDisplayReset As Global.System.Data.DataColumn

        Private columnDisplayClose1 As Global.System.Data.DataColumn

        Private columnDisplayClose2 As Global.System.Data.DataColumn

        Private columnDisplayPort As Global.System.Data.DataColumn

        Private columnReceiptPrinting As Global.System.Data.DataColumn

        Private columnStartupScreen As Global.System.Data.DataColumn

        Private columnShutDownWin As Global.System.Data.DataColumn

        Private columnMenu As Global.System.Data.DataColumn

        Private columnOpeningAmt As Global.System.Data.DataColumn

        Private columnAutoLockUser As Global.System.Data.DataColumn

        Private columnIsRetail As Global.System.Data.DataColumn

        Private columnPrinter As Global.System.Data.DataColumn

        Private columnIsLinkScreenDisplay As Global.System.Data.DataColumn

        Private columnDisPlayPosition As Global.System.Data.DataColumn

        Private columnIsScanPrintCut As Global.System.Data.DataColumn

        Private columnScanPaperFeed As Global.System.Data.DataColumn

        Private columnTimeAttendLoginPwdType As Global.System.Data.DataColumn

        Private columnIsAdvTimeAttendType As Global.System.Data.DataColumn

        Private columnIsKioskVisibleQty As Global.System.Data.DataColumn

        Private columnsDisplayManualSetting As Global.System.Data.DataColumn

        Private columnsDisplayBaudRate As Global.System.Data.DataColumn

        Private columnsDisplayDataBit As Global.System.Data.DataColumn

        Private columnsDisplayStopBit As Global.System.Data.DataColumn

        Private columnGHLIsLink As Global.System.Data.DataColumn

        Private columnGHLComPortName As Global.System.Data.DataColumn

        Private columnGHLComPortBaudRate As Global.System.Data.DataColumn

        Private columnGHLComPortDataBits As Global.System.Data.DataColumn

        Private columnGHLComPortStopBits As Global.System.Data.DataColumn

        Private columnGHLComPortParity As Global.System.Data.DataColumn

        Private columnGHLComPortFlowControl As Global.System.Data.DataColumn

        Private columnGHLBankCharges As Global.System.Data.DataColumn

        Private columnGHLTransactionResponseTimeOut As Global.System.Data.DataColumn

        Private columnsPromptMultiReceiptRep As Global.System.Data.DataColumn

        Private columnsIsUseFloorPlan As Global.System.Data.DataColumn

        Private columnsIsUseOpenCounter As Global.System.Data.DataColumn

        Private columnsIsOpenDrawerAfterOpen As Global.System.Data.DataColumn

        Private columnsIsOpenDrawerAfterClose As Global.System.Data.DataColumn

        Private columnsIsPrintDailySummary As Global.System.Data.DataColumn

        Private columnsIsPrintDailyDetail As Global.System.Data.DataColumn

        Private columniDailyDetailOrderBy As Global.System.Data.DataColumn

        Private columniDailyDetailThenBy As Global.System.Data.DataColumn

        Private columnsIsPrintDailyCollection As Global.System.Data.DataColumn

        Private columnsIsPrintRefund As Global.System.Data.DataColumn

        Private columnsIsPrintDepositCollection As Global.System.Data.DataColumn

        Private columnsIsUseCashCount As Global.System.Data.DataColumn

        Private columnsIsPrintCashCount As Global.System.Data.DataColumn

        Private columnsCounterStatus As Global.System.Data.DataColumn

        Private columnCounterOpenBy As Global.System.Data.DataColumn

        Private columnCounterOpenTime As Global.System.Data.DataColumn

        Private columnCounterCloseBy As Global.System.Data.DataColumn

        Private columnCounterCloseTime As Global.System.Data.DataColumn

        Private columnCounterOpenAmount As Global.System.Data.DataColumn

        Private columnIsForceCashCount As Global.System.Data.DataColumn

        Private columnCounterPrefix As Global.System.Data.DataColumn

        Private columnsIsPrintEOD As Global.System.Data.DataColumn

        Private columnInCardTerminalId As Global.System.Data.DataColumn

        Private columnInCardSecureCode As Global.System.Data.DataColumn

        Private columnsDisplayParity As Global.System.Data.DataColumn

        Private columnInCardMacAddress As Global.System.Data.DataColumn

        Private columnProgramName As Global.System.Data.DataColumn

        Private columnProgramParamValue As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPOSCfgSysTerminalSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcClientSocketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcClientSocketID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDescription1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPayCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPayClose
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsLinkDrawerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLinkDrawer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrawerPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawerPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrawerCommandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawerCommand
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsLinkDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLinkDisplay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Display1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplay1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Display2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplay2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisplayResetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayReset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisplayClose1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayClose1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisplayClose2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayClose2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisplayPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceiptPrintingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptPrinting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartupScreenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartupScreen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShutDownWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutDownWin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OpeningAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeningAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoLockUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLockUser
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRetail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsLinkScreenDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLinkScreenDisplay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisPlayPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisPlayPosition
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsScanPrintCutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsScanPrintCut
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScanPaperFeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScanPaperFeed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeAttendLoginPwdTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAttendLoginPwdType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAdvTimeAttendTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAdvTimeAttendType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsKioskVisibleQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsKioskVisibleQty
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sDisplayManualSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsDisplayManualSetting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sDisplayBaudRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsDisplayBaudRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sDisplayDataBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsDisplayDataBit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sDisplayStopBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsDisplayStopBit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLIsLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLIsLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLComPortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLComPortName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLComPortBaudRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLComPortBaudRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLComPortDataBitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLComPortDataBits
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLComPortStopBitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLComPortStopBits
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLComPortParityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLComPortParity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLComPortFlowControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLComPortFlowControl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLBankChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLBankCharges
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GHLTransactionResponseTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHLTransactionResponseTimeOut
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sPromptMultiReceiptRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsPromptMultiReceiptRep
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsUseFloorPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsUseFloorPlan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsUseOpenCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsUseOpenCounter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsOpenDrawerAfterOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsOpenDrawerAfterOpen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsOpenDrawerAfterCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsOpenDrawerAfterClose
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintDailySummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintDailySummary
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sIsPrintDailyDetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsIsPrintDailyDetail
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgSysTerminalSettingRowChanging As AcPOSCfgSysTerminalSettingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgSysTerminalSettingRowChanged As AcPOSCfgSysTerminalSettingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgSysTerminalSettingRowDeleting As AcPOSCfgSysTerminalSettingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSCfgSysTerminalSettingRowDeleted As AcPOSCfgSysTerminalSettingRowChangeEventHandler

    End Class

End Class

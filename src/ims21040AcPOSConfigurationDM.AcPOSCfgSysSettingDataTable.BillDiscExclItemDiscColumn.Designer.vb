Option Strict Off
Option Explicit On


Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysSettingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillDiscExclItemDiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillDiscExclItemDisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardTransactionUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardTransactionUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncardRegistrationUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncardRegistrationUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardTransactionUrlTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardTransactionUrlTest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncardRegistrationUrlTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncardRegistrationUrlTest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowTradeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowTradeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardTransactionUrlOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCardTransactionUrlOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Shoppe2GoTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoppe2GoTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockIDShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableShoppe2GoDeliveryAppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableShoppe2GoDeliveryApp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Shoppe2GoIsAutoRefreshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoppe2GoIsAutoRefresh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Shoppe2GoAutoRefreshInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoppe2GoAutoRefreshIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Shoppe2GoAutoRefreshTimeFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoppe2GoAutoRefreshTimeFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableEInvoiceMYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableEInvoiceMYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceMYSEffectiveFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceMYSEffectiveFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceMYSEffectiveToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceMYSEffectiveToDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPOSCfgSysSettingRow
            Get
                Return CType(Me.Rows(index),AcPOSCfgSysSettingRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPOSCfgSysSettingRow(ByVal row As AcPOSCfgSysSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPOSCfgSysSettingRow( _
                    ByVal AcClientSocketID As String,  _
                    ByVal DownCounter As String,  _
                    ByVal DownHost As String,  _
                    ByVal Downport As Integer,  _
                    ByVal DownDbName As String,  _
                    ByVal DownUserName As String,  _
                    ByVal DownPassword As String,  _
                    ByVal UpCounter As String,  _
                    ByVal UpHost As String,  _
                    ByVal UpPort As Integer,  _
                    ByVal UpDbName As String,  _
                    ByVal UpUserName As String,  _
                    ByVal UpPassword As String,  _
                    ByVal KioskPassMain As String,  _
                    ByVal KioskPassExit As String,  _
                    ByVal IsRoundCent As String,  _
                    ByVal IsPayPrintMulti As String,  _
                    ByVal IsTable As String,  _
                    ByVal IsWeighing As String,  _
                    ByVal WeightPrefixAmt As String,  _
                    ByVal WeightPrefixQty As String,  _
                    ByVal WeightAmtDec As Integer,  _
                    ByVal WeightPrefixFrom As Integer,  _
                    ByVal WeightPrefixTo As Integer,  _
                    ByVal WeightBarcodeFrom As Integer,  _
                    ByVal WeightBarcodeTo As Integer,  _
                    ByVal WeightQtyAmtTo As Integer,  _
                    ByVal WeightQtyAmtFrom As Integer,  _
                    ByVal WeightQtyDec As Integer,  _
                    ByVal PwpIsAllowDiff As String,  _
                    ByVal PwpDiffQty As Integer,  _
                    ByVal PwpIsAllowSame As String,  _
                    ByVal Tax1 As Decimal,  _
                    ByVal HoldPrintMulti As String,  _
                    ByVal HoldPrint As Integer,  _
                    ByVal Tax As Decimal,  _
                    ByVal TaxType As Integer,  _
                    ByVal IsPromptHold As String,  _
                    ByVal Tax1TakeAway As String,  _
                    ByVal UserTime As Integer,  _
                    ByVal MemberTime As Integer,  _
                    ByVal TranTable As String,  _
                    ByVal ItemIncludeTax As String,  _
                    ByVal DrawerCreditCard As String,  _
                    ByVal DrawerCashInOut As String,  _
                    ByVal DrawerCashCount As String,  _
                    ByVal DelHoldControl As String,  _
                    ByVal AlertPrice As String,  _
                    ByVal ValidateTable As String,  _
                    ByVal KitchenWaitTime As Integer,  _
                    ByVal KitchenProgressTime As Integer,  _
                    ByVal KitchenWaitLstPrint As String,  _
                    ByVal KitchenPrgLstPrint As String,  _
                    ByVal KitchenWaitLstOrder As String,  _
                    ByVal AddUserToSM As String,  _
                    ByVal UserToSm As Integer,  _
                    ByVal QtyHoldControl As String,  _
                    ByVal DisplayLogo As String,  _
                    ByVal ScrollText As String,  _
                    ByVal IsCrCardDualReceipt As String,  _
                    ByVal ChgLastQtyControl As String,  _
                    ByVal IsCtrlReserveTblBef As String,  _
                    ByVal IsCtrlReserveTblAft As String,  _
                    ByVal TimeReserveBef As Decimal,  _
                    ByVal TimeReserveAft As Decimal,  _
                    ByVal KitchenSendItemAfterPay As String,  _
                    ByVal MemPurQtyPerDay As Integer,  _
                    ByVal IsMemPurQtyPerDay As String,  _
                    ByVal IsAllowMemConTrx As String,  _
                    ByVal IsAllowAuditTrack As String,  _
                    ByVal StockDisAllowZero As String,  _
                    ByVal iMemDiscNStkPromoType As Integer,  _
                    ByVal iMemDiscNPWPType As Integer,  _
                    ByVal sMemDiscNQtyDiscType As String,  _
                    ByVal sMemDiscNMixNMatchType As String,  _
                    ByVal sMemDiscNBuy1Free1Type As String,  _
                    ByVal iTnPVersion As Integer,  _
                    ByVal IsKioskDisplayNotes As String,  _
                    ByVal KioskRefreshTime As Integer,  _
                    ByVal IsNewInstall As String,  _
                    ByVal IsVisibleButton As String,  _
                    ByVal iRefreshRetrieve As Integer,  _
                    ByVal sMsgMemDiscExMinPrice As String,  _
                    ByVal sUseMinPriceForMemDisc As String,  _
                    ByVal sCheckUserCreditOnHold As String,  _
                    ByVal sCheckUserCredit As String,  _
                    ByVal iTypeCheckUserCredit As Integer,  _
                    ByVal DepositType As Integer,  _
                    ByVal sSMTrxType As Integer,  _
                    ByVal sSMItemPrompt As String,  _
                    ByVal sEnableMultiVoucher As String,  _
                    ByVal sAlertMemDateIsDue As String,  _
                    ByVal IsPax As String,  _
                    ByVal IsSalesPerson As String,  _
                    ByVal IsGoSalesAfterSelectTable As String,  _
                    ByVal sOnGST As String,  _
                    ByVal dGSTPercent As Decimal,  _
                    ByVal sCheckHoldSale As String,  _
                    ByVal sCheckClockOut As String,  _
                    ByVal sTrackNum As String,  _
                    ByVal sTrackStart As String,  _
                    ByVal sTrackEnd As String,  _
                    ByVal sTrackColumn As String,  _
                    ByVal sFieldSeparator As String,  _
                    ByVal sOnlyAllowSwipe As String,  _
                    ByVal IsAllowRefundBill As String,  _
                    ByVal IsAllowZeroPayment As String,  _
                    ByVal IsAllowOutOfStockOrder As String,  _
                    ByVal sCreditCardStart As String,  _
                    ByVal sCreditCardEnd As String,  _
                    ByVal IsMaskCardNum As String,  _
                    ByVal sMTrackNum As String,  _
                    ByVal sMTrackStart As String,  _
                    ByVal sMTrackEnd As String,  _
                    ByVal sMTrackColumn As String,  _
                    ByVal sMFieldSeparator As String,  _
                    ByVal sCreditCardColumn As String,  _
                    ByVal sCreditCardSeparator As String,  _
                    ByVal sUseDefaultDiscount As String,  _
                    ByVal IsForceDiscountReason As String,  _
                    ByVal BusinessCutOffTime As String,  _
                    ByVal BusinessCutOffDate As String,  _
                    ByVal IsDivertPrinter As String,  _
                    ByVal CompulsoryCancelItemReason As String,  _
                    ByVal cardStartchar As String,  _
                    ByVal cardEndChar As String,  _
                    ByVal cardNumChar As String,  _
                    ByVal cardNameChar As String,  _
                    ByVal sManualReadFr As Integer,  _
                    ByVal sManualReadTo As Integer,  _
                    ByVal sMManualReadFr As Integer,  _
                    ByVal sMManualReadTo As Integer,  _
                    ByVal LoginBackgroundPicPath As String,  _
                    ByVal IsEnableCCTV As String,  _
                    ByVal CCTVIntegrationMethod As String,  _
                    ByVal CCTVMonitorFileName As String,  _
                    ByVal CCTVPrinterName As String,  _
                    ByVal PrintByQty As String,  _
                    ByVal InCardMechantId As String,  _
                    ByVal IsBillDisc As String,  _
                    ByVal BillDiscExclItemDisc As String,  _
                    ByVal InCardMode As Integer,  _
                    ByVal InCardTransactionUrl As String,  _
                    ByVal IncardRegistrationUrl As String,  _
                    ByVal InCardTransactionUrlTest As String,  _
                    ByVal IncardRegistrationUrlTest As String,  _
                    ByVal IsAllowTradeIn As String,  _
                    ByVal InCardTransactionUrlOther As String,  _
                    ByVal Shoppe2GoTerminal As String,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsEnableShoppe2GoDeliveryApp As String,  _
                    ByVal Shoppe2GoIsAutoRefresh As String,  _
                    ByVal Shoppe2GoAutoRefreshIn As Integer,  _
                    ByVal Shoppe2GoAutoRefreshTimeFormat As String,  _
                    ByVal IsEnableEInvoiceMYS As String,  _
                    ByVal EInvoiceMYSEffectiveFromDate As Date,  _
                    ByVal EInvoiceMYSEffectiveToDate As Date) As AcPOSCfgSysSettingRow
            Dim rowAcPOSCfgSysSettingRow As AcPOSCfgSysSettingRow = CType(Me.NewRow,AcPOSCfgSysSettingRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketID, DownCounter, DownHost, Downport, DownDbName, DownUserName, DownPassword, UpCounter, UpHost, UpPort, UpDbName, UpUserName, UpPassword, KioskPassMain, KioskPassExit, IsRoundCent, IsPayPrintMulti, IsTable, IsWeighing, WeightPrefixAmt, WeightPrefixQty, WeightAmtDec, WeightPrefixFrom, WeightPrefixTo, WeightBarcodeFrom, WeightBarcodeTo, WeightQtyAmtTo, WeightQtyAmtFrom, WeightQtyDec, PwpIsAllowDiff, PwpDiffQty, PwpIsAllowSame, Tax1, HoldPrintMulti, HoldPrint, Tax, TaxType, IsPromptHold, Tax1TakeAway, UserTime, MemberTime, TranTable, ItemIncludeTax, DrawerCreditCard, DrawerCashInOut, DrawerCashCount, DelHoldControl, AlertPrice, ValidateTable, KitchenWaitTime, KitchenProgressTime, KitchenWaitLstPrint, KitchenPrgLstPrint, KitchenWaitLstOrder, AddUserToSM, UserToSm, QtyHoldControl, DisplayLogo, ScrollText, IsCrCardDualReceipt, ChgLastQtyControl, IsCtrlReserveTblBef, IsCtrlReserveTblAft, TimeReserveBef, TimeReserveAft, KitchenSendItemAfterPay, MemPurQtyPerDay, IsMemPurQtyPerDay, IsAllowMemConTrx, IsAllowAuditTrack, StockDisAllowZero, iMemDiscNStkPromoType, iMemDiscNPWPType, sMemDiscNQtyDiscType, sMemDiscNMixNMatchType, sMemDiscNBuy1Free1Type, iTnPVersion, IsKioskDisplayNotes, KioskRefreshTime, IsNewInstall, IsVisibleButton, iRefreshRetrieve, sMsgMemDiscExMinPrice, sUseMinPriceForMemDisc, sCheckUserCreditOnHold, sCheckUserCredit, iTypeCheckUserCredit, DepositType, sSMTrxType, sSMItemPrompt, sEnableMultiVoucher, sAlertMemDateIsDue, IsPax, IsSalesPerson, IsGoSalesAfterSelectTable, sOnGST, dGSTPercent, sCheckHoldSale, sCheckClockOut, sTrackNum, sTrackStart, sTrackEnd, sTrackColumn, sFieldSeparator, sOnlyAllowSwipe, IsAllowRefundBill, IsAllowZeroPayment, IsAllowOutOfStockOrder, sCreditCardStart, sCreditCardEnd, IsMaskCardNum, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sCreditCardColumn, sCreditCardSeparator, sUseDefaultDiscount, IsForceDiscountReason, BusinessCutOffTime, BusinessCutOffDate, IsDivertPrinter, CompulsoryCancelItemReason, cardStartchar, cardEndChar, cardNumChar, cardNameChar, sManualReadFr, sManualReadTo, sMManualReadFr, sMManualReadTo, LoginBackgroundPicPath, IsEnableCCTV, CCTVIntegrationMethod, CCTVMonitorFileName, CCTVPrinterName, PrintByQty, InCardMechantId, IsBillDisc, BillDiscExclItemDisc, InCardMode, InCardTransactionUrl, IncardRegistrationUrl, InCardTransactionUrlTest, IncardRegistrationUrlTest, IsAllowTradeIn, InCardTransactionUrlOther, Shoppe2GoTerminal, AcStockIDShipping, AcStockUOMIDShipping, IsEnableShoppe2GoDeliveryApp, Shoppe2GoIsAutoRefresh, Shoppe2GoAutoRefreshIn, Shoppe2GoAutoRefreshTimeFormat, IsEnableEInvoiceMYS, EInvoiceMYSEffectiveFromDate, EInvoiceMYSEffectiveToDate}
            rowAcPOSCfgSysSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPOSCfgSysSettingRow)
            Return rowAcPOSCfgSysSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcClientSocketID(ByVal AcClientSocketID As String) As AcPOSCfgSysSettingRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketID}),AcPOSCfgSysSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPOSCfgSysSettingDataTable = CType(MyBase.Clone,AcPOSCfgSysSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPOSCfgSysSettingDataTable()
        End Function
        
    End Class
    
End Class

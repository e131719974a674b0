Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysSettingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcClientSocketID = New Global.System.Data.DataColumn("AcClientSocketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketID)
            Me.columnDownCounter = New Global.System.Data.DataColumn("DownCounter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownCounter)
            Me.columnDownHost = New Global.System.Data.DataColumn("DownHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownHost)
            Me.columnDownport = New Global.System.Data.DataColumn("Downport", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownport)
            Me.columnDownDbName = New Global.System.Data.DataColumn("DownDbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownDbName)
            Me.columnDownUserName = New Global.System.Data.DataColumn("DownUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownUserName)
            Me.columnDownPassword = New Global.System.Data.DataColumn("DownPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownPassword)
            Me.columnUpCounter = New Global.System.Data.DataColumn("UpCounter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpCounter)
            Me.columnUpHost = New Global.System.Data.DataColumn("UpHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpHost)
            Me.columnUpPort = New Global.System.Data.DataColumn("UpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpPort)
            Me.columnUpDbName = New Global.System.Data.DataColumn("UpDbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpDbName)
            Me.columnUpUserName = New Global.System.Data.DataColumn("UpUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpUserName)
            Me.columnUpPassword = New Global.System.Data.DataColumn("UpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpPassword)
            Me.columnKioskPassMain = New Global.System.Data.DataColumn("KioskPassMain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKioskPassMain)
            Me.columnKioskPassExit = New Global.System.Data.DataColumn("KioskPassExit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKioskPassExit)
            Me.columnIsRoundCent = New Global.System.Data.DataColumn("IsRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRoundCent)
            Me.columnIsPayPrintMulti = New Global.System.Data.DataColumn("IsPayPrintMulti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPayPrintMulti)
            Me.columnIsTable = New Global.System.Data.DataColumn("IsTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTable)
            Me.columnIsWeighing = New Global.System.Data.DataColumn("IsWeighing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeighing)
            Me.columnWeightPrefixAmt = New Global.System.Data.DataColumn("WeightPrefixAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixAmt)
            Me.columnWeightPrefixQty = New Global.System.Data.DataColumn("WeightPrefixQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixQty)
            Me.columnWeightAmtDec = New Global.System.Data.DataColumn("WeightAmtDec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightAmtDec)
            Me.columnWeightPrefixFrom = New Global.System.Data.DataColumn("WeightPrefixFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixFrom)
            Me.columnWeightPrefixTo = New Global.System.Data.DataColumn("WeightPrefixTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightPrefixTo)
            Me.columnWeightBarcodeFrom = New Global.System.Data.DataColumn("WeightBarcodeFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightBarcodeFrom)
            Me.columnWeightBarcodeTo = New Global.System.Data.DataColumn("WeightBarcodeTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightBarcodeTo)
            Me.columnWeightQtyAmtTo = New Global.System.Data.DataColumn("WeightQtyAmtTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightQtyAmtTo)
            Me.columnWeightQtyAmtFrom = New Global.System.Data.DataColumn("WeightQtyAmtFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightQtyAmtFrom)
            Me.columnWeightQtyDec = New Global.System.Data.DataColumn("WeightQtyDec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightQtyDec)
            Me.columnPwpIsAllowDiff = New Global.System.Data.DataColumn("PwpIsAllowDiff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpIsAllowDiff)
            Me.columnPwpDiffQty = New Global.System.Data.DataColumn("PwpDiffQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpDiffQty)
            Me.columnPwpIsAllowSame = New Global.System.Data.DataColumn("PwpIsAllowSame", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpIsAllowSame)
            Me.columnTax1 = New Global.System.Data.DataColumn("Tax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1)
            Me.columnHoldPrintMulti = New Global.System.Data.DataColumn("HoldPrintMulti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldPrintMulti)
            Me.columnHoldPrint = New Global.System.Data.DataColumn("HoldPrint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldPrint)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnIsPromptHold = New Global.System.Data.DataColumn("IsPromptHold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPromptHold)
            Me.columnTax1TakeAway = New Global.System.Data.DataColumn("Tax1TakeAway", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1TakeAway)
            Me.columnUserTime = New Global.System.Data.DataColumn("UserTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserTime)
            Me.columnMemberTime = New Global.System.Data.DataColumn("MemberTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberTime)
            Me.columnTranTable = New Global.System.Data.DataColumn("TranTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranTable)
            Me.columnItemIncludeTax = New Global.System.Data.DataColumn("ItemIncludeTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIncludeTax)
            Me.columnDrawerCreditCard = New Global.System.Data.DataColumn("DrawerCreditCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCreditCard)
            Me.columnDrawerCashInOut = New Global.System.Data.DataColumn("DrawerCashInOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCashInOut)
            Me.columnDrawerCashCount = New Global.System.Data.DataColumn("DrawerCashCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawerCashCount)
            Me.columnDelHoldControl = New Global.System.Data.DataColumn("DelHoldControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelHoldControl)
            Me.columnAlertPrice = New Global.System.Data.DataColumn("AlertPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertPrice)
            Me.columnValidateTable = New Global.System.Data.DataColumn("ValidateTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateTable)
            Me.columnKitchenWaitTime = New Global.System.Data.DataColumn("KitchenWaitTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitTime)
            Me.columnKitchenProgressTime = New Global.System.Data.DataColumn("KitchenProgressTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenProgressTime)
            Me.columnKitchenWaitLstPrint = New Global.System.Data.DataColumn("KitchenWaitLstPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitLstPrint)
            Me.columnKitchenPrgLstPrint = New Global.System.Data.DataColumn("KitchenPrgLstPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenPrgLstPrint)
            Me.columnKitchenWaitLstOrder = New Global.System.Data.DataColumn("KitchenWaitLstOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenWaitLstOrder)
            Me.columnAddUserToSM = New Global.System.Data.DataColumn("AddUserToSM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddUserToSM)
            Me.columnUserToSm = New Global.System.Data.DataColumn("UserToSm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserToSm)
            Me.columnQtyHoldControl = New Global.System.Data.DataColumn("QtyHoldControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyHoldControl)
            Me.columnDisplayLogo = New Global.System.Data.DataColumn("DisplayLogo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayLogo)
            Me.columnScrollText = New Global.System.Data.DataColumn("ScrollText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScrollText)
            Me.columnIsCrCardDualReceipt = New Global.System.Data.DataColumn("IsCrCardDualReceipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCrCardDualReceipt)
            Me.columnChgLastQtyControl = New Global.System.Data.DataColumn("ChgLastQtyControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChgLastQtyControl)
            Me.columnIsCtrlReserveTblBef = New Global.System.Data.DataColumn("IsCtrlReserveTblBef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCtrlReserveTblBef)
            Me.columnIsCtrlReserveTblAft = New Global.System.Data.DataColumn("IsCtrlReserveTblAft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCtrlReserveTblAft)
            Me.columnTimeReserveBef = New Global.System.Data.DataColumn("TimeReserveBef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeReserveBef)
            Me.columnTimeReserveAft = New Global.System.Data.DataColumn("TimeReserveAft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeReserveAft)
            Me.columnKitchenSendItemAfterPay = New Global.System.Data.DataColumn("KitchenSendItemAfterPay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitchenSendItemAfterPay)
            Me.columnMemPurQtyPerDay = New Global.System.Data.DataColumn("MemPurQtyPerDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemPurQtyPerDay)
            Me.columnIsMemPurQtyPerDay = New Global.System.Data.DataColumn("IsMemPurQtyPerDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMemPurQtyPerDay)
            Me.columnIsAllowMemConTrx = New Global.System.Data.DataColumn("IsAllowMemConTrx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowMemConTrx)
            Me.columnIsAllowAuditTrack = New Global.System.Data.DataColumn("IsAllowAuditTrack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowAuditTrack)
            Me.columnStockDisAllowZero = New Global.System.Data.DataColumn("StockDisAllowZero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDisAllowZero)
            Me.columniMemDiscNStkPromoType = New Global.System.Data.DataColumn("iMemDiscNStkPromoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMemDiscNStkPromoType)
            Me.columniMemDiscNPWPType = New Global.System.Data.DataColumn("iMemDiscNPWPType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMemDiscNPWPType)
            Me.columnsMemDiscNQtyDiscType = New Global.System.Data.DataColumn("sMemDiscNQtyDiscType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMemDiscNQtyDiscType)
            Me.columnsMemDiscNMixNMatchType = New Global.System.Data.DataColumn("sMemDiscNMixNMatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMemDiscNMixNMatchType)
            Me.columnsMemDiscNBuy1Free1Type = New Global.System.Data.DataColumn("sMemDiscNBuy1Free1Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMemDiscNBuy1Free1Type)
            Me.columniTnPVersion = New Global.System.Data.DataColumn("iTnPVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniTnPVersion)
            Me.columnIsKioskDisplayNotes = New Global.System.Data.DataColumn("IsKioskDisplayNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsKioskDisplayNotes)
            Me.columnKioskRefreshTime = New Global.System.Data.DataColumn("KioskRefreshTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKioskRefreshTime)
            Me.columnIsNewInstall = New Global.System.Data.DataColumn("IsNewInstall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNewInstall)
            Me.columnIsVisibleButton = New Global.System.Data.DataColumn("IsVisibleButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVisibleButton)
            Me.columniRefreshRetrieve = New Global.System.Data.DataColumn("iRefreshRetrieve", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniRefreshRetrieve)
            Me.columnsMsgMemDiscExMinPrice = New Global.System.Data.DataColumn("sMsgMemDiscExMinPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMsgMemDiscExMinPrice)
            Me.columnsUseMinPriceForMemDisc = New Global.System.Data.DataColumn("sUseMinPriceForMemDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsUseMinPriceForMemDisc)
            Me.columnsCheckUserCreditOnHold = New Global.System.Data.DataColumn("sCheckUserCreditOnHold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckUserCreditOnHold)
            Me.columnsCheckUserCredit = New Global.System.Data.DataColumn("sCheckUserCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckUserCredit)
            Me.columniTypeCheckUserCredit = New Global.System.Data.DataColumn("iTypeCheckUserCredit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniTypeCheckUserCredit)
            Me.columnDepositType = New Global.System.Data.DataColumn("DepositType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositType)
            Me.columnsSMTrxType = New Global.System.Data.DataColumn("sSMTrxType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsSMTrxType)
            Me.columnsSMItemPrompt = New Global.System.Data.DataColumn("sSMItemPrompt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsSMItemPrompt)
            Me.columnsEnableMultiVoucher = New Global.System.Data.DataColumn("sEnableMultiVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsEnableMultiVoucher)
            Me.columnsAlertMemDateIsDue = New Global.System.Data.DataColumn("sAlertMemDateIsDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsAlertMemDateIsDue)
            Me.columnIsPax = New Global.System.Data.DataColumn("IsPax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPax)
            Me.columnIsSalesPerson = New Global.System.Data.DataColumn("IsSalesPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSalesPerson)
            Me.columnIsGoSalesAfterSelectTable = New Global.System.Data.DataColumn("IsGoSalesAfterSelectTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGoSalesAfterSelectTable)
            Me.columnsOnGST = New Global.System.Data.DataColumn("sOnGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsOnGST)
            Me.columndGSTPercent = New Global.System.Data.DataColumn("dGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndGSTPercent)
            Me.columnsCheckHoldSale = New Global.System.Data.DataColumn("sCheckHoldSale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckHoldSale)
            Me.columnsCheckClockOut = New Global.System.Data.DataColumn("sCheckClockOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCheckClockOut)
            Me.columnsTrackNum = New Global.System.Data.DataColumn("sTrackNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackNum)
            Me.columnsTrackStart = New Global.System.Data.DataColumn("sTrackStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackStart)
            Me.columnsTrackEnd = New Global.System.Data.DataColumn("sTrackEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackEnd)
            Me.columnsTrackColumn = New Global.System.Data.DataColumn("sTrackColumn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTrackColumn)
            Me.columnsFieldSeparator = New Global.System.Data.DataColumn("sFieldSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsFieldSeparator)
            Me.columnsOnlyAllowSwipe = New Global.System.Data.DataColumn("sOnlyAllowSwipe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsOnlyAllowSwipe)
            Me.columnIsAllowRefundBill = New Global.System.Data.DataColumn("IsAllowRefundBill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowRefundBill)
            Me.columnIsAllowZeroPayment = New Global.System.Data.DataColumn("IsAllowZeroPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowZeroPayment)
            Me.columnIsAllowOutOfStockOrder = New Global.System.Data.DataColumn("IsAllowOutOfStockOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowOutOfStockOrder)
            Me.columnsCreditCardStart = New Global.System.Data.DataColumn("sCreditCardStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCreditCardStart)
            Me.columnsCreditCardEnd = New Global.System.Data.DataColumn("sCreditCardEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCreditCardEnd)
            Me.columnIsMaskCardNum = New Global.System.Data.DataColumn("IsMaskCardNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMaskCardNum)
            Me.columnsMTrackNum = New Global.System.Data.DataColumn("sMTrackNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackNum)
            Me.columnsMTrackStart = New Global.System.Data.DataColumn("sMTrackStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackStart)
            Me.columnsMTrackEnd = New Global.System.Data.DataColumn("sMTrackEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackEnd)
            Me.columnsMTrackColumn = New Global.System.Data.DataColumn("sMTrackColumn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMTrackColumn)
            Me.columnsMFieldSeparator = New Global.System.Data.DataColumn("sMFieldSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMFieldSeparator)
            Me.columnsCreditCardColumn = New Global.System.Data.DataColumn("sCreditCardColumn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCreditCardColumn)
            Me.columnsCreditCardSeparator = New Global.System.Data.DataColumn("sCreditCardSeparator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsCreditCardSeparator)
            Me.columnsUseDefaultDiscount = New Global.System.Data.DataColumn("sUseDefaultDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsUseDefaultDiscount)
            Me.columnIsForceDiscountReason = New Global.System.Data.DataColumn("IsForceDiscountReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForceDiscountReason)
            Me.columnBusinessCutOffTime = New Global.System.Data.DataColumn("BusinessCutOffTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessCutOffTime)
            Me.columnBusinessCutOffDate = New Global.System.Data.DataColumn("BusinessCutOffDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessCutOffDate)
            Me.columnIsDivertPrinter = New Global.System.Data.DataColumn("IsDivertPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDivertPrinter)
            Me.columnCompulsoryCancelItemReason = New Global.System.Data.DataColumn("CompulsoryCancelItemReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompulsoryCancelItemReason)
            Me.columncardStartchar = New Global.System.Data.DataColumn("cardStartchar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardStartchar)
            Me.columncardEndChar = New Global.System.Data.DataColumn("cardEndChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardEndChar)
            Me.columncardNumChar = New Global.System.Data.DataColumn("cardNumChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardNumChar)
            Me.columncardNameChar = New Global.System.Data.DataColumn("cardNameChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncardNameChar)
            Me.columnsManualReadFr = New Global.System.Data.DataColumn("sManualReadFr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsManualReadFr)
            Me.columnsManualReadTo = New Global.System.Data.DataColumn("sManualReadTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsManualReadTo)
            Me.columnsMManualReadFr = New Global.System.Data.DataColumn("sMManualReadFr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMManualReadFr)
            Me.columnsMManualReadTo = New Global.System.Data.DataColumn("sMManualReadTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsMManualReadTo)
            Me.columnLoginBackgroundPicPath = New Global.System.Data.DataColumn("LoginBackgroundPicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginBackgroundPicPath)
            Me.columnIsEnableCCTV = New Global.System.Data.DataColumn("IsEnableCCTV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableCCTV)
            Me.columnCCTVIntegrationMethod = New Global.System.Data.DataColumn("CCTVIntegrationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTVIntegrationMethod)
            Me.columnCCTVMonitorFileName = New Global.System.Data.DataColumn("CCTVMonitorFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTVMonitorFileName)
            Me.columnCCTVPrinterName = New Global.System.Data.DataColumn("CCTVPrinterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTVPrinterName)
            Me.columnPrintByQty = New Global.System.Data.DataColumn("PrintByQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintByQty)
            Me.columnInCardMechantId = New Global.System.Data.DataColumn("InCardMechantId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardMechantId)
            Me.columnIsBillDisc = New Global.System.Data.DataColumn("IsBillDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBillDisc)
            Me.columnBillDiscExclItemDisc = New Global.System.Data.DataColumn("BillDiscExclItemDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillDiscExclItemDisc)
            Me.columnInCardMode = New Global.System.Data.DataColumn("InCardMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardMode)
            Me.columnInCardTransactionUrl = New Global.System.Data.DataColumn("InCardTransactionUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTransactionUrl)
            Me.columnIncardRegistrationUrl = New Global.System.Data.DataColumn("IncardRegistrationUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRegistrationUrl)
            Me.columnInCardTransactionUrlTest = New Global.System.Data.DataColumn("InCardTransactionUrlTest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTransactionUrlTest)
            Me.columnIncardRegistrationUrlTest = New Global.System.Data.DataColumn("IncardRegistrationUrlTest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncardRegistrationUrlTest)
            Me.columnIsAllowTradeIn = New Global.System.Data.DataColumn("IsAllowTradeIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowTradeIn)
            Me.columnInCardTransactionUrlOther = New Global.System.Data.DataColumn("InCardTransactionUrlOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCardTransactionUrlOther)
            Me.columnShoppe2GoTerminal = New Global.System.Data.DataColumn("Shoppe2GoTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoTerminal)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnIsEnableShoppe2GoDeliveryApp = New Global.System.Data.DataColumn("IsEnableShoppe2GoDeliveryApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableShoppe2GoDeliveryApp)
            Me.columnShoppe2GoIsAutoRefresh = New Global.System.Data.DataColumn("Shoppe2GoIsAutoRefresh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoIsAutoRefresh)
            Me.columnShoppe2GoAutoRefreshIn = New Global.System.Data.DataColumn("Shoppe2GoAutoRefreshIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoAutoRefreshIn)
            Me.columnShoppe2GoAutoRefreshTimeFormat = New Global.System.Data.DataColumn("Shoppe2GoAutoRefreshTimeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoAutoRefreshTimeFormat)
            Me.columnIsEnableEInvoiceMYS = New Global.System.Data.DataColumn("IsEnableEInvoiceMYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableEInvoiceMYS)
            Me.columnEInvoiceMYSEffectiveFromDate = New Global.System.Data.DataColumn("EInvoiceMYSEffectiveFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSEffectiveFromDate)
            Me.columnEInvoiceMYSEffectiveToDate = New Global.System.Data.DataColumn("EInvoiceMYSEffectiveToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMYSEffectiveToDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPOSCfgSysSetting", New Global.System.Data.DataColumn() {Me.columnAcClientSocketID}, true))
            Me.columnAcClientSocketID.AllowDBNull = false
            Me.columnAcClientSocketID.Unique = true
            Me.columnAcClientSocketID.MaxLength = 40
            Me.columnDownCounter.MaxLength = 50
            Me.columnDownHost.AllowDBNull = false
            Me.columnDownHost.MaxLength = 50
            Me.columnDownDbName.MaxLength = 50
            Me.columnDownUserName.MaxLength = 50
            Me.columnDownPassword.MaxLength = 50
            Me.columnUpCounter.MaxLength = 50
            Me.columnUpHost.MaxLength = 50
            Me.columnUpDbName.MaxLength = 50
            Me.columnUpUserName.MaxLength = 50
            Me.columnUpPassword.MaxLength = 50
            Me.columnKioskPassMain.MaxLength = 20
            Me.columnKioskPassExit.MaxLength = 20
            Me.columnIsRoundCent.MaxLength = 1
            Me.columnIsPayPrintMulti.MaxLength = 1
            Me.columnIsTable.MaxLength = 1
            Me.columnIsWeighing.MaxLength = 1
            Me.columnWeightPrefixAmt.MaxLength = 10
            Me.columnWeightPrefixQty.MaxLength = 10
            Me.columnPwpIsAllowDiff.MaxLength = 1
            Me.columnPwpIsAllowSame.MaxLength = 1
            Me.columnHoldPrintMulti.MaxLength = 1
            Me.columnIsPromptHold.MaxLength = 1
            Me.columnTax1TakeAway.MaxLength = 1
            Me.columnTranTable.MaxLength = 1
            Me.columnItemIncludeTax.MaxLength = 1
            Me.columnDrawerCreditCard.MaxLength = 1
            Me.columnDrawerCashInOut.MaxLength = 1
            Me.columnDrawerCashCount.MaxLength = 1
            Me.columnDelHoldControl.MaxLength = 1
            Me.columnAlertPrice.MaxLength = 1
            Me.columnValidateTable.MaxLength = 1
            Me.columnKitchenWaitLstPrint.MaxLength = 1
            Me.columnKitchenPrgLstPrint.MaxLength = 1
            Me.columnKitchenWaitLstOrder.MaxLength = 1
            Me.columnAddUserToSM.MaxLength = 1
            Me.columnQtyHoldControl.MaxLength = 1
            Me.columnDisplayLogo.MaxLength = 200
            Me.columnIsCrCardDualReceipt.MaxLength = 1
            Me.columnChgLastQtyControl.MaxLength = 1
            Me.columnIsCtrlReserveTblBef.MaxLength = 1
            Me.columnIsCtrlReserveTblAft.MaxLength = 1
            Me.columnKitchenSendItemAfterPay.MaxLength = 1
            Me.columnIsMemPurQtyPerDay.MaxLength = 1
            Me.columnIsAllowMemConTrx.MaxLength = 1
            Me.columnIsAllowAuditTrack.MaxLength = 1
            Me.columnStockDisAllowZero.MaxLength = 1
            Me.columnsMemDiscNQtyDiscType.MaxLength = 1
            Me.columnsMemDiscNMixNMatchType.MaxLength = 1
            Me.columnsMemDiscNBuy1Free1Type.MaxLength = 1
            Me.columnIsKioskDisplayNotes.MaxLength = 1
            Me.columnIsNewInstall.MaxLength = 1
            Me.columnIsVisibleButton.MaxLength = 1
            Me.columnsMsgMemDiscExMinPrice.MaxLength = 1
            Me.columnsUseMinPriceForMemDisc.MaxLength = 1
            Me.columnsCheckUserCreditOnHold.MaxLength = 1
            Me.columnsCheckUserCredit.MaxLength = 1
            Me.columnsSMItemPrompt.MaxLength = 1
            Me.columnsEnableMultiVoucher.MaxLength = 1
            Me.columnsAlertMemDateIsDue.MaxLength = 1
            Me.columnIsPax.MaxLength = 1
            Me.columnIsSalesPerson.MaxLength = 1
            Me.columnIsGoSalesAfterSelectTable.MaxLength = 1
            Me.columnsOnGST.MaxLength = 1
            Me.columnsCheckHoldSale.MaxLength = 1
            Me.columnsCheckClockOut.MaxLength = 1
            Me.columnsTrackNum.MaxLength = 1
            Me.columnsTrackStart.MaxLength = 1
            Me.columnsTrackEnd.MaxLength = 1
            Me.columnsTrackColumn.MaxLength = 1
            Me.columnsFieldSeparator.MaxLength = 1
            Me.columnsOnlyAllowSwipe.MaxLength = 1
            Me.columnIsAllowRefundBill.MaxLength = 1
            Me.columnIsAllowZeroPayment.MaxLength = 1
            Me.columnIsAllowOutOfStockOrder.MaxLength = 1
            Me.columnsCreditCardStart.MaxLength = 1
            Me.columnsCreditCardEnd.MaxLength = 1
            Me.columnIsMaskCardNum.MaxLength = 1
            Me.columnsMTrackNum.MaxLength = 1
            Me.columnsMTrackStart.MaxLength = 1
            Me.columnsMTrackEnd.MaxLength = 1
            Me.columnsMTrackColumn.MaxLength = 1
            Me.columnsMFieldSeparator.MaxLength = 1
            Me.columnsCreditCardColumn.MaxLength = 1
            Me.columnsCreditCardSeparator.MaxLength = 1
            Me.columnsUseDefaultDiscount.MaxLength = 1
            Me.columnIsForceDiscountReason.MaxLength = 1
            Me.columnBusinessCutOffTime.MaxLength = 10
            Me.columnBusinessCutOffDate.MaxLength = 11
            Me.columnIsDivertPrinter.MaxLength = 1
            Me.columnCompulsoryCancelItemReason.MaxLength = 1
            Me.columncardStartchar.MaxLength = 1
            Me.columncardEndChar.MaxLength = 1
            Me.columncardNumChar.MaxLength = 1
            Me.columncardNameChar.MaxLength = 1
            Me.columnLoginBackgroundPicPath.MaxLength = 200
            Me.columnIsEnableCCTV.MaxLength = 1
            Me.columnCCTVIntegrationMethod.MaxLength = 10
            Me.columnCCTVMonitorFileName.MaxLength = 200
            Me.columnCCTVPrinterName.MaxLength = 50
            Me.columnPrintByQty.MaxLength = 1
            Me.columnInCardMechantId.MaxLength = 20
            Me.columnIsBillDisc.MaxLength = 1
            Me.columnBillDiscExclItemDisc.MaxLength = 1
            Me.columnInCardTransactionUrl.MaxLength = 100
            Me.columnIncardRegistrationUrl.MaxLength = 100
            Me.columnInCardTransactionUrlTest.MaxLength = 100
            Me.columnIncardRegistrationUrlTest.MaxLength = 100
            Me.columnIsAllowTradeIn.MaxLength = 1
            Me.columnInCardTransactionUrlOther.MaxLength = 100
            Me.columnIsEnableEInvoiceMYS.Caption = "Is Enable E-Invoice"
            Me.columnIsEnableEInvoiceMYS.MaxLength = 1
            Me.columnEInvoiceMYSEffectiveFromDate.Caption = "EInvoice MYS Effective From Date"
            Me.columnEInvoiceMYSEffectiveToDate.Caption = "EInvoice MYS Effective To Date"
        End Sub
        
    End Class
    
End Class

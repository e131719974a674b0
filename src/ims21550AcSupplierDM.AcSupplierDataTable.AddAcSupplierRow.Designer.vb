Partial Public Class ims21550AcSupplierDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupplierDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupplierRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupplierRow(ByVal row As AcSupplierRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupplierRow( _
                    ByVal AcSupplierID As String,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal AcTermID As String,  _
                    ByVal AcSupGroupID As String,  _
                    ByVal AcSupUDGroupID As String,  _
                    ByVal BillingAddress1 As String,  _
                    ByVal BillingAddress2 As String,  _
                    ByVal BillingAddress3 As String,  _
                    ByVal BillingAddress4 As String,  _
                    ByVal BillingTel1 As String,  _
                    ByVal BillingTel2 As String,  _
                    ByVal BillingFax1 As String,  _
                    ByVal BillingFax2 As String,  _
                    ByVal BillingPostalCode As String,  _
                    ByVal BillingContact1 As String,  _
                    ByVal BillingContact2 As String,  _
                    ByVal BillingEmail As String,  _
                    ByVal BillingHomePage As String,  _
                    ByVal BillingBankAccountInfo As String,  _
                    ByVal IsActive As String,  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcSupGroupDesc As String,  _
                    ByVal AcSupUDGroupDesc As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcCurrencyDesc As String,  _
                    ByVal IsGSTRegister As String,  _
                    ByVal GSTRegisterNumber As String,  _
                    ByVal IsGSTSelfBilled As String,  _
                    ByVal GSTSelfBilledApprovalNumber As String,  _
                    ByVal BusinessRegisterNumber As String,  _
                    ByVal AcTaxID As String,  _
                    ByVal AcSupplierNickName As String,  _
                    ByVal PurchasePriceIsGSTInclusive As String,  _
                    ByVal IsPurchaseStockBySKU As String,  _
                    ByVal TaxSLTRegistrationNo As String,  _
                    ByVal TaxSVTRegistrationNo As String,  _
                    ByVal AcTaxIDSST As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsAllowExceedCreditTerm As String,  _
                    ByVal IsAllowExceedCreditLimit As String,  _
                    ByVal LocalCreditLimit As Decimal,  _
                    ByVal LocalBalanceAmount As Decimal,  _
                    ByVal FastOrderDataSource As String,  _
                    ByVal SupplierExtraRemark1 As String,  _
                    ByVal SupplierExtraRemark2 As String,  _
                    ByVal SupplierExtraRemark3 As String,  _
                    ByVal SupplierExtraRemark4 As String,  _
                    ByVal SupplierExtraRemark5 As String,  _
                    ByVal SupplierExtraRemark6 As String,  _
                    ByVal SupplierExtraRemark7 As String,  _
                    ByVal SupplierExtraRemark8 As String,  _
                    ByVal SupplierExtraRemark9 As String,  _
                    ByVal SupplierExtraRemark10 As String,  _
                    ByVal IsEnablePurchaseBySupplierSKU As String,  _
                    ByVal IsEnablePurchaseByLocationZone As String,  _
                    ByVal AcLocationZoneID As String,  _
                    ByVal IsEnablePurchaseByMinimumOrderValue As String,  _
                    ByVal MinimumOrderValue As Decimal,  _
                    ByVal IsEnablePurchaseExpiry As String,  _
                    ByVal PurchaseExpiryDays As Integer,  _
                    ByVal IsEnableVoidExpiredPurchase As String,  _
                    ByVal IsEnablePurchaseLimit As String,  _
                    ByVal LocalPurchaseLimit As Decimal,  _
                    ByVal LocalPurchaseBalance As Decimal,  _
                    ByVal AcLocationZoneDesc As String,  _
                    ByVal WhatsAppID As String,  _
                    ByVal EInvoiceRegName As String,  _
                    ByVal EInvoiceRegTIN As String,  _
                    ByVal EInvoiceRegNumber As String,  _
                    ByVal EInvoiceIsMalaysian As String,  _
                    ByVal EInvoiceRegType As String,  _
                    ByVal EInvoiceRegNumber_NRIC As String,  _
                    ByVal EInvoiceRegNumber_PASSPORT As String,  _
                    ByVal EInvoiceRegNumber_BRN As String,  _
                    ByVal EInvoiceRegNumber_ARMY As String,  _
                    ByVal EInvoiceRegSSTNumber As String,  _
                    ByVal EInvoiceRegTourismTaxRegNumber As String,  _
                    ByVal EInvoiceRegEmail As String,  _
                    ByVal AcEInvoiceSupplierMSICID As String,  _
                    ByVal EInvoiceRegBusinessActivityDescription As String,  _
                    ByVal EInvoiceRegContactNumber As String,  _
                    ByVal EInvoiceAddressLine0 As String,  _
                    ByVal EInvoiceAddressLine1 As String,  _
                    ByVal EInvoiceAddressLine2 As String,  _
                    ByVal EInvoiceAddressPostalZone As String,  _
                    ByVal EInvoiceAddressCityName As String,  _
                    ByVal AcEInvoiceAddressStateID As String,  _
                    ByVal AcEInvoiceAddressCountryID As String,  _
                    ByVal EInvoiceIsEnabledTINValidation As String,  _
                    ByVal EInvoiceIsEnabledAutoTINValidation As String,  _
                    ByVal EInvoiceIsTINValidateSuccess As String,  _
                    ByVal EInvoiceTINValidateDateTime As Date,  _
                    ByVal EInvoiceTINValidateBy As String,  _
                    ByVal EInvoiceTINValidateRequestBody As String,  _
                    ByVal EInvoiceTINValidateResponseBody As String,  _
                    ByVal EInvoiceTINValidateResponseStatus As String,  _
                    ByVal EInvoiceTINValidateProcessLog As String,  _
                    ByVal AcEInvoiceAddressStateDesc As String,  _
                    ByVal AcEInvoiceSupplierMSICDesc As String,  _
                    ByVal EInvoiceIsSelfBilledSupplier As String,  _
                    ByVal EInvoicePeppolReceiverID As String,  _
                    ByVal AcEInvoiceItemClassificationID As String,  _
                    ByVal AcEInvoiceItemClassificationDesc As String,  _
                    ByVal IsStockDepartmentControl As String,  _
                    ByVal IsAllowGRRWithoutPO As String,  _
                    ByVal IsAllowGRNItemWithoutPO As String,  _
                    ByVal IsAllowGRNQuantityOverPO As String,  _
                    ByVal IsAllowPOWithoutCheckoutGRA As String,  _
                    ByVal IsAllowGoodsReturnNote As String) As AcSupplierRow
            Dim rowAcSupplierRow As AcSupplierRow = CType(Me.NewRow,AcSupplierRow)
            Dim columnValuesArray() As Object = New Object() {AcSupplierID, AcSupplierName, AcCurrencyID, AcTermID, AcSupGroupID, AcSupUDGroupID, BillingAddress1, BillingAddress2, BillingAddress3, BillingAddress4, BillingTel1, BillingTel2, BillingFax1, BillingFax2, BillingPostalCode, BillingContact1, BillingContact2, BillingEmail, BillingHomePage, BillingBankAccountInfo, IsActive, Notes, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupGroupDesc, AcSupUDGroupDesc, AcTermDesc, AcCurrencyDesc, IsGSTRegister, GSTRegisterNumber, IsGSTSelfBilled, GSTSelfBilledApprovalNumber, BusinessRegisterNumber, AcTaxID, AcSupplierNickName, PurchasePriceIsGSTInclusive, IsPurchaseStockBySKU, TaxSLTRegistrationNo, TaxSVTRegistrationNo, AcTaxIDSST, SSTExemptionCertNumber, IsAllowExceedCreditTerm, IsAllowExceedCreditLimit, LocalCreditLimit, LocalBalanceAmount, FastOrderDataSource, SupplierExtraRemark1, SupplierExtraRemark2, SupplierExtraRemark3, SupplierExtraRemark4, SupplierExtraRemark5, SupplierExtraRemark6, SupplierExtraRemark7, SupplierExtraRemark8, SupplierExtraRemark9, SupplierExtraRemark10, IsEnablePurchaseBySupplierSKU, IsEnablePurchaseByLocationZone, AcLocationZoneID, IsEnablePurchaseByMinimumOrderValue, MinimumOrderValue, IsEnablePurchaseExpiry, PurchaseExpiryDays, IsEnableVoidExpiredPurchase, IsEnablePurchaseLimit, LocalPurchaseLimit, LocalPurchaseBalance, AcLocationZoneDesc, WhatsAppID, EInvoiceRegName, EInvoiceRegTIN, EInvoiceRegNumber, EInvoiceIsMalaysian, EInvoiceRegType, EInvoiceRegNumber_NRIC, EInvoiceRegNumber_PASSPORT, EInvoiceRegNumber_BRN, EInvoiceRegNumber_ARMY, EInvoiceRegSSTNumber, EInvoiceRegTourismTaxRegNumber, EInvoiceRegEmail, AcEInvoiceSupplierMSICID, EInvoiceRegBusinessActivityDescription, EInvoiceRegContactNumber, EInvoiceAddressLine0, EInvoiceAddressLine1, EInvoiceAddressLine2, EInvoiceAddressPostalZone, EInvoiceAddressCityName, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID, EInvoiceIsEnabledTINValidation, EInvoiceIsEnabledAutoTINValidation, EInvoiceIsTINValidateSuccess, EInvoiceTINValidateDateTime, EInvoiceTINValidateBy, EInvoiceTINValidateRequestBody, EInvoiceTINValidateResponseBody, EInvoiceTINValidateResponseStatus, EInvoiceTINValidateProcessLog, AcEInvoiceAddressStateDesc, AcEInvoiceSupplierMSICDesc, EInvoiceIsSelfBilledSupplier, EInvoicePeppolReceiverID, AcEInvoiceItemClassificationID, AcEInvoiceItemClassificationDesc, IsStockDepartmentControl, IsAllowGRRWithoutPO, IsAllowGRNItemWithoutPO, IsAllowGRNQuantityOverPO, IsAllowPOWithoutCheckoutGRA, IsAllowGoodsReturnNote}
            rowAcSupplierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupplierRow)
            Return rowAcSupplierRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupplierID(ByVal AcSupplierID As String) As AcSupplierRow
            Return CType(Me.Rows.Find(New Object() {AcSupplierID}),AcSupplierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupplierDataTable = CType(MyBase.Clone,AcSupplierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupplierDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnAcTermID = MyBase.Columns("AcTermID")
            Me.columnAcSupGroupID = MyBase.Columns("AcSupGroupID")
            Me.columnAcSupUDGroupID = MyBase.Columns("AcSupUDGroupID")
            Me.columnBillingAddress1 = MyBase.Columns("BillingAddress1")
            Me.columnBillingAddress2 = MyBase.Columns("BillingAddress2")
            Me.columnBillingAddress3 = MyBase.Columns("BillingAddress3")
            Me.columnBillingAddress4 = MyBase.Columns("BillingAddress4")
            Me.columnBillingTel1 = MyBase.Columns("BillingTel1")
            Me.columnBillingTel2 = MyBase.Columns("BillingTel2")
            Me.columnBillingFax1 = MyBase.Columns("BillingFax1")
            Me.columnBillingFax2 = MyBase.Columns("BillingFax2")
            Me.columnBillingPostalCode = MyBase.Columns("BillingPostalCode")
            Me.columnBillingContact1 = MyBase.Columns("BillingContact1")
            Me.columnBillingContact2 = MyBase.Columns("BillingContact2")
            Me.columnBillingEmail = MyBase.Columns("BillingEmail")
            Me.columnBillingHomePage = MyBase.Columns("BillingHomePage")
            Me.columnBillingBankAccountInfo = MyBase.Columns("BillingBankAccountInfo")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcSupGroupDesc = MyBase.Columns("AcSupGroupDesc")
            Me.columnAcSupUDGroupDesc = MyBase.Columns("AcSupUDGroupDesc")
            Me.columnAcTermDesc = MyBase.Columns("AcTermDesc")
            Me.columnAcCurrencyDesc = MyBase.Columns("AcCurrencyDesc")
            Me.columnIsGSTRegister = MyBase.Columns("IsGSTRegister")
            Me.columnGSTRegisterNumber = MyBase.Columns("GSTRegisterNumber")
            Me.columnIsGSTSelfBilled = MyBase.Columns("IsGSTSelfBilled")
            Me.columnGSTSelfBilledApprovalNumber = MyBase.Columns("GSTSelfBilledApprovalNumber")
            Me.columnBusinessRegisterNumber = MyBase.Columns("BusinessRegisterNumber")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnAcSupplierNickName = MyBase.Columns("AcSupplierNickName")
            Me.columnPurchasePriceIsGSTInclusive = MyBase.Columns("PurchasePriceIsGSTInclusive")
            Me.columnIsPurchaseStockBySKU = MyBase.Columns("IsPurchaseStockBySKU")
            Me.columnTaxSLTRegistrationNo = MyBase.Columns("TaxSLTRegistrationNo")
            Me.columnTaxSVTRegistrationNo = MyBase.Columns("TaxSVTRegistrationNo")
            Me.columnAcTaxIDSST = MyBase.Columns("AcTaxIDSST")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnIsAllowExceedCreditTerm = MyBase.Columns("IsAllowExceedCreditTerm")
            Me.columnIsAllowExceedCreditLimit = MyBase.Columns("IsAllowExceedCreditLimit")
            Me.columnLocalCreditLimit = MyBase.Columns("LocalCreditLimit")
            Me.columnLocalBalanceAmount = MyBase.Columns("LocalBalanceAmount")
            Me.columnFastOrderDataSource = MyBase.Columns("FastOrderDataSource")
            Me.columnSupplierExtraRemark1 = MyBase.Columns("SupplierExtraRemark1")
            Me.columnSupplierExtraRemark2 = MyBase.Columns("SupplierExtraRemark2")
            Me.columnSupplierExtraRemark3 = MyBase.Columns("SupplierExtraRemark3")
            Me.columnSupplierExtraRemark4 = MyBase.Columns("SupplierExtraRemark4")
            Me.columnSupplierExtraRemark5 = MyBase.Columns("SupplierExtraRemark5")
            Me.columnSupplierExtraRemark6 = MyBase.Columns("SupplierExtraRemark6")
            Me.columnSupplierExtraRemark7 = MyBase.Columns("SupplierExtraRemark7")
            Me.columnSupplierExtraRemark8 = MyBase.Columns("SupplierExtraRemark8")
            Me.columnSupplierExtraRemark9 = MyBase.Columns("SupplierExtraRemark9")
            Me.columnSupplierExtraRemark10 = MyBase.Columns("SupplierExtraRemark10")
            Me.columnIsEnablePurchaseBySupplierSKU = MyBase.Columns("IsEnablePurchaseBySupplierSKU")
            Me.columnIsEnablePurchaseByLocationZone = MyBase.Columns("IsEnablePurchaseByLocationZone")
            Me.columnAcLocationZoneID = MyBase.Columns("AcLocationZoneID")
            Me.columnIsEnablePurchaseByMinimumOrderValue = MyBase.Columns("IsEnablePurchaseByMinimumOrderValue")
            Me.columnMinimumOrderValue = MyBase.Columns("MinimumOrderValue")
            Me.columnIsEnablePurchaseExpiry = MyBase.Columns("IsEnablePurchaseExpiry")
            Me.columnPurchaseExpiryDays = MyBase.Columns("PurchaseExpiryDays")
            Me.columnIsEnableVoidExpiredPurchase = MyBase.Columns("IsEnableVoidExpiredPurchase")
            Me.columnIsEnablePurchaseLimit = MyBase.Columns("IsEnablePurchaseLimit")
            Me.columnLocalPurchaseLimit = MyBase.Columns("LocalPurchaseLimit")
            Me.columnLocalPurchaseBalance = MyBase.Columns("LocalPurchaseBalance")
            Me.columnAcLocationZoneDesc = MyBase.Columns("AcLocationZoneDesc")
            Me.columnWhatsAppID = MyBase.Columns("WhatsAppID")
            Me.columnEInvoiceRegName = MyBase.Columns("EInvoiceRegName")
            Me.columnEInvoiceRegTIN = MyBase.Columns("EInvoiceRegTIN")
            Me.columnEInvoiceRegNumber = MyBase.Columns("EInvoiceRegNumber")
            Me.columnEInvoiceIsMalaysian = MyBase.Columns("EInvoiceIsMalaysian")
            Me.columnEInvoiceRegType = MyBase.Columns("EInvoiceRegType")
            Me.columnEInvoiceRegNumber_NRIC = MyBase.Columns("EInvoiceRegNumber_NRIC")
            Me.columnEInvoiceRegNumber_PASSPORT = MyBase.Columns("EInvoiceRegNumber_PASSPORT")
            Me.columnEInvoiceRegNumber_BRN = MyBase.Columns("EInvoiceRegNumber_BRN")
            Me.columnEInvoiceRegNumber_ARMY = MyBase.Columns("EInvoiceRegNumber_ARMY")
            Me.columnEInvoiceRegSSTNumber = MyBase.Columns("EInvoiceRegSSTNumber")
            Me.columnEInvoiceRegTourismTaxRegNumber = MyBase.Columns("EInvoiceRegTourismTaxRegNumber")
            Me.columnEInvoiceRegEmail = MyBase.Columns("EInvoiceRegEmail")
            Me.columnAcEInvoiceSupplierMSICID = MyBase.Columns("AcEInvoiceSupplierMSICID")
            Me.columnEInvoiceRegBusinessActivityDescription = MyBase.Columns("EInvoiceRegBusinessActivityDescription")
            Me.columnEInvoiceRegContactNumber = MyBase.Columns("EInvoiceRegContactNumber")
            Me.columnEInvoiceAddressLine0 = MyBase.Columns("EInvoiceAddressLine0")
            Me.columnEInvoiceAddressLine1 = MyBase.Columns("EInvoiceAddressLine1")
            Me.columnEInvoiceAddressLine2 = MyBase.Columns("EInvoiceAddressLine2")
            Me.columnEInvoiceAddressPostalZone = MyBase.Columns("EInvoiceAddressPostalZone")
            Me.columnEInvoiceAddressCityName = MyBase.Columns("EInvoiceAddressCityName")
            Me.columnAcEInvoiceAddressStateID = MyBase.Columns("AcEInvoiceAddressStateID")
            Me.columnAcEInvoiceAddressCountryID = MyBase.Columns("AcEInvoiceAddressCountryID")
            Me.columnEInvoiceIsEnabledTINValidation = MyBase.Columns("EInvoiceIsEnabledTINValidation")
            Me.columnEInvoiceIsEnabledAutoTINValidation = MyBase.Columns("EInvoiceIsEnabledAutoTINValidation")
            Me.columnEInvoiceIsTINValidateSuccess = MyBase.Columns("EInvoiceIsTINValidateSuccess")
            Me.columnEInvoiceTINValidateDateTime = MyBase.Columns("EInvoiceTINValidateDateTime")
            Me.columnEInvoiceTINValidateBy = MyBase.Columns("EInvoiceTINValidateBy")
            Me.columnEInvoiceTINValidateRequestBody = MyBase.Columns("EInvoiceTINValidateRequestBody")
            Me.columnEInvoiceTINValidateResponseBody = MyBase.Columns("EInvoiceTINValidateResponseBody")
            Me.columnEInvoiceTINValidateResponseStatus = MyBase.Columns("EInvoiceTINValidateResponseStatus")
            Me.columnEInvoiceTINValidateProcessLog = MyBase.Columns("EInvoiceTINValidateProcessLog")
            Me.columnAcEInvoiceAddressStateDesc = MyBase.Columns("AcEInvoiceAddressStateDesc")
            Me.columnAcEInvoiceSupplierMSICDesc = MyBase.Columns("AcEInvoiceSupplierMSICDesc")
            Me.columnEInvoiceIsSelfBilledSupplier = MyBase.Columns("EInvoiceIsSelfBilledSupplier")
            Me.columnEInvoicePeppolReceiverID = MyBase.Columns("EInvoicePeppolReceiverID")
            Me.columnAcEInvoiceItemClassificationID = MyBase.Columns("AcEInvoiceItemClassificationID")
            Me.columnAcEInvoiceItemClassificationDesc = MyBase.Columns("AcEInvoiceItemClassificationDesc")
            Me.columnIsStockDepartmentControl = MyBase.Columns("IsStockDepartmentControl")
            Me.columnIsAllowGRRWithoutPO = MyBase.Columns("IsAllowGRRWithoutPO")
            Me.columnIsAllowGRNItemWithoutPO = MyBase.Columns("IsAllowGRNItemWithoutPO")
            Me.columnIsAllowGRNQuantityOverPO = MyBase.Columns("IsAllowGRNQuantityOverPO")
            Me.columnIsAllowPOWithoutCheckoutGRA = MyBase.Columns("IsAllowPOWithoutCheckoutGRA")
            Me.columnIsAllowGoodsReturnNote = MyBase.Columns("IsAllowGoodsReturnNote")
        End Sub
        
    End Class
    
End Class

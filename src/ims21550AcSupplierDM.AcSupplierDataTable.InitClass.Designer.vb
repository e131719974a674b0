Option Strict Off
Option Explicit On

Partial Public Class ims21550AcSupplierDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupplierDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupplierRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupplierID = New Global.System.Data.DataColumn("AcSupplierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcSupplierName = New Global.System.Data.DataColumn("AcSupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcSupGroupID = New Global.System.Data.DataColumn("AcSupGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGroupID)
            Me.columnAcSupUDGroupID = New Global.System.Data.DataColumn("AcSupUDGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupUDGroupID)
            Me.columnBillingAddress1 = New Global.System.Data.DataColumn("BillingAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress1)
            Me.columnBillingAddress2 = New Global.System.Data.DataColumn("BillingAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress2)
            Me.columnBillingAddress3 = New Global.System.Data.DataColumn("BillingAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress3)
            Me.columnBillingAddress4 = New Global.System.Data.DataColumn("BillingAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress4)
            Me.columnBillingTel1 = New Global.System.Data.DataColumn("BillingTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel1)
            Me.columnBillingTel2 = New Global.System.Data.DataColumn("BillingTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel2)
            Me.columnBillingFax1 = New Global.System.Data.DataColumn("BillingFax1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax1)
            Me.columnBillingFax2 = New Global.System.Data.DataColumn("BillingFax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax2)
            Me.columnBillingPostalCode = New Global.System.Data.DataColumn("BillingPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingPostalCode)
            Me.columnBillingContact1 = New Global.System.Data.DataColumn("BillingContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact1)
            Me.columnBillingContact2 = New Global.System.Data.DataColumn("BillingContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact2)
            Me.columnBillingEmail = New Global.System.Data.DataColumn("BillingEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingEmail)
            Me.columnBillingHomePage = New Global.System.Data.DataColumn("BillingHomePage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingHomePage)
            Me.columnBillingBankAccountInfo = New Global.System.Data.DataColumn("BillingBankAccountInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingBankAccountInfo)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcSupGroupDesc = New Global.System.Data.DataColumn("AcSupGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGroupDesc)
            Me.columnAcSupUDGroupDesc = New Global.System.Data.DataColumn("AcSupUDGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupUDGroupDesc)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcCurrencyDesc = New Global.System.Data.DataColumn("AcCurrencyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyDesc)
            Me.columnIsGSTRegister = New Global.System.Data.DataColumn("IsGSTRegister", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTRegister)
            Me.columnGSTRegisterNumber = New Global.System.Data.DataColumn("GSTRegisterNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegisterNumber)
            Me.columnIsGSTSelfBilled = New Global.System.Data.DataColumn("IsGSTSelfBilled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTSelfBilled)
            Me.columnGSTSelfBilledApprovalNumber = New Global.System.Data.DataColumn("GSTSelfBilledApprovalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTSelfBilledApprovalNumber)
            Me.columnBusinessRegisterNumber = New Global.System.Data.DataColumn("BusinessRegisterNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessRegisterNumber)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnAcSupplierNickName = New Global.System.Data.DataColumn("AcSupplierNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierNickName)
            Me.columnPurchasePriceIsGSTInclusive = New Global.System.Data.DataColumn("PurchasePriceIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasePriceIsGSTInclusive)
            Me.columnIsPurchaseStockBySKU = New Global.System.Data.DataColumn("IsPurchaseStockBySKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPurchaseStockBySKU)
            Me.columnTaxSLTRegistrationNo = New Global.System.Data.DataColumn("TaxSLTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSLTRegistrationNo)
            Me.columnTaxSVTRegistrationNo = New Global.System.Data.DataColumn("TaxSVTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSVTRegistrationNo)
            Me.columnAcTaxIDSST = New Global.System.Data.DataColumn("AcTaxIDSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSST)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnIsAllowExceedCreditTerm = New Global.System.Data.DataColumn("IsAllowExceedCreditTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditTerm)
            Me.columnIsAllowExceedCreditLimit = New Global.System.Data.DataColumn("IsAllowExceedCreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditLimit)
            Me.columnLocalCreditLimit = New Global.System.Data.DataColumn("LocalCreditLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCreditLimit)
            Me.columnLocalBalanceAmount = New Global.System.Data.DataColumn("LocalBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalBalanceAmount)
            Me.columnFastOrderDataSource = New Global.System.Data.DataColumn("FastOrderDataSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastOrderDataSource)
            Me.columnSupplierExtraRemark1 = New Global.System.Data.DataColumn("SupplierExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark1)
            Me.columnSupplierExtraRemark2 = New Global.System.Data.DataColumn("SupplierExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark2)
            Me.columnSupplierExtraRemark3 = New Global.System.Data.DataColumn("SupplierExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark3)
            Me.columnSupplierExtraRemark4 = New Global.System.Data.DataColumn("SupplierExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark4)
            Me.columnSupplierExtraRemark5 = New Global.System.Data.DataColumn("SupplierExtraRemark5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark5)
            Me.columnSupplierExtraRemark6 = New Global.System.Data.DataColumn("SupplierExtraRemark6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark6)
            Me.columnSupplierExtraRemark7 = New Global.System.Data.DataColumn("SupplierExtraRemark7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark7)
            Me.columnSupplierExtraRemark8 = New Global.System.Data.DataColumn("SupplierExtraRemark8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark8)
            Me.columnSupplierExtraRemark9 = New Global.System.Data.DataColumn("SupplierExtraRemark9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark9)
            Me.columnSupplierExtraRemark10 = New Global.System.Data.DataColumn("SupplierExtraRemark10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierExtraRemark10)
            Me.columnIsEnablePurchaseBySupplierSKU = New Global.System.Data.DataColumn("IsEnablePurchaseBySupplierSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePurchaseBySupplierSKU)
            Me.columnIsEnablePurchaseByLocationZone = New Global.System.Data.DataColumn("IsEnablePurchaseByLocationZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePurchaseByLocationZone)
            Me.columnAcLocationZoneID = New Global.System.Data.DataColumn("AcLocationZoneID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationZoneID)
            Me.columnIsEnablePurchaseByMinimumOrderValue = New Global.System.Data.DataColumn("IsEnablePurchaseByMinimumOrderValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePurchaseByMinimumOrderValue)
            Me.columnMinimumOrderValue = New Global.System.Data.DataColumn("MinimumOrderValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumOrderValue)
            Me.columnIsEnablePurchaseExpiry = New Global.System.Data.DataColumn("IsEnablePurchaseExpiry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePurchaseExpiry)
            Me.columnPurchaseExpiryDays = New Global.System.Data.DataColumn("PurchaseExpiryDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseExpiryDays)
            Me.columnIsEnableVoidExpiredPurchase = New Global.System.Data.DataColumn("IsEnableVoidExpiredPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableVoidExpiredPurchase)
            Me.columnIsEnablePurchaseLimit = New Global.System.Data.DataColumn("IsEnablePurchaseLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnablePurchaseLimit)
            Me.columnLocalPurchaseLimit = New Global.System.Data.DataColumn("LocalPurchaseLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalPurchaseLimit)
            Me.columnLocalPurchaseBalance = New Global.System.Data.DataColumn("LocalPurchaseBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalPurchaseBalance)
            Me.columnAcLocationZoneDesc = New Global.System.Data.DataColumn("AcLocationZoneDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationZoneDesc)
            Me.columnWhatsAppID = New Global.System.Data.DataColumn("WhatsAppID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppID)
            Me.columnEInvoiceRegName = New Global.System.Data.DataColumn("EInvoiceRegName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegName)
            Me.columnEInvoiceRegTIN = New Global.System.Data.DataColumn("EInvoiceRegTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTIN)
            Me.columnEInvoiceRegNumber = New Global.System.Data.DataColumn("EInvoiceRegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber)
            Me.columnEInvoiceIsMalaysian = New Global.System.Data.DataColumn("EInvoiceIsMalaysian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsMalaysian)
            Me.columnEInvoiceRegType = New Global.System.Data.DataColumn("EInvoiceRegType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegType)
            Me.columnEInvoiceRegNumber_NRIC = New Global.System.Data.DataColumn("EInvoiceRegNumber_NRIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_NRIC)
            Me.columnEInvoiceRegNumber_PASSPORT = New Global.System.Data.DataColumn("EInvoiceRegNumber_PASSPORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_PASSPORT)
            Me.columnEInvoiceRegNumber_BRN = New Global.System.Data.DataColumn("EInvoiceRegNumber_BRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_BRN)
            Me.columnEInvoiceRegNumber_ARMY = New Global.System.Data.DataColumn("EInvoiceRegNumber_ARMY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_ARMY)
            Me.columnEInvoiceRegSSTNumber = New Global.System.Data.DataColumn("EInvoiceRegSSTNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegSSTNumber)
            Me.columnEInvoiceRegTourismTaxRegNumber = New Global.System.Data.DataColumn("EInvoiceRegTourismTaxRegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTourismTaxRegNumber)
            Me.columnEInvoiceRegEmail = New Global.System.Data.DataColumn("EInvoiceRegEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegEmail)
            Me.columnAcEInvoiceSupplierMSICID = New Global.System.Data.DataColumn("AcEInvoiceSupplierMSICID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceSupplierMSICID)
            Me.columnEInvoiceRegBusinessActivityDescription = New Global.System.Data.DataColumn("EInvoiceRegBusinessActivityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegBusinessActivityDescription)
            Me.columnEInvoiceRegContactNumber = New Global.System.Data.DataColumn("EInvoiceRegContactNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegContactNumber)
            Me.columnEInvoiceAddressLine0 = New Global.System.Data.DataColumn("EInvoiceAddressLine0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine0)
            Me.columnEInvoiceAddressLine1 = New Global.System.Data.DataColumn("EInvoiceAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine1)
            Me.columnEInvoiceAddressLine2 = New Global.System.Data.DataColumn("EInvoiceAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine2)
            Me.columnEInvoiceAddressPostalZone = New Global.System.Data.DataColumn("EInvoiceAddressPostalZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressPostalZone)
            Me.columnEInvoiceAddressCityName = New Global.System.Data.DataColumn("EInvoiceAddressCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressCityName)
            Me.columnAcEInvoiceAddressStateID = New Global.System.Data.DataColumn("AcEInvoiceAddressStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID)
            Me.columnAcEInvoiceAddressCountryID = New Global.System.Data.DataColumn("AcEInvoiceAddressCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID)
            Me.columnEInvoiceIsEnabledTINValidation = New Global.System.Data.DataColumn("EInvoiceIsEnabledTINValidation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsEnabledTINValidation)
            Me.columnEInvoiceIsEnabledAutoTINValidation = New Global.System.Data.DataColumn("EInvoiceIsEnabledAutoTINValidation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsEnabledAutoTINValidation)
            Me.columnEInvoiceIsTINValidateSuccess = New Global.System.Data.DataColumn("EInvoiceIsTINValidateSuccess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsTINValidateSuccess)
            Me.columnEInvoiceTINValidateDateTime = New Global.System.Data.DataColumn("EInvoiceTINValidateDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTINValidateDateTime)
            Me.columnEInvoiceTINValidateBy = New Global.System.Data.DataColumn("EInvoiceTINValidateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTINValidateBy)
            Me.columnEInvoiceTINValidateRequestBody = New Global.System.Data.DataColumn("EInvoiceTINValidateRequestBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTINValidateRequestBody)
            Me.columnEInvoiceTINValidateResponseBody = New Global.System.Data.DataColumn("EInvoiceTINValidateResponseBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTINValidateResponseBody)
            Me.columnEInvoiceTINValidateResponseStatus = New Global.System.Data.DataColumn("EInvoiceTINValidateResponseStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTINValidateResponseStatus)
            Me.columnEInvoiceTINValidateProcessLog = New Global.System.Data.DataColumn("EInvoiceTINValidateProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTINValidateProcessLog)
            Me.columnAcEInvoiceAddressStateDesc = New Global.System.Data.DataColumn("AcEInvoiceAddressStateDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc)
            Me.columnAcEInvoiceSupplierMSICDesc = New Global.System.Data.DataColumn("AcEInvoiceSupplierMSICDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceSupplierMSICDesc)
            Me.columnEInvoiceIsSelfBilledSupplier = New Global.System.Data.DataColumn("EInvoiceIsSelfBilledSupplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsSelfBilledSupplier)
            Me.columnEInvoicePeppolReceiverID = New Global.System.Data.DataColumn("EInvoicePeppolReceiverID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePeppolReceiverID)
            Me.columnAcEInvoiceItemClassificationID = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationID)
            Me.columnAcEInvoiceItemClassificationDesc = New Global.System.Data.DataColumn("AcEInvoiceItemClassificationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemClassificationDesc)
            Me.columnIsStockDepartmentControl = New Global.System.Data.DataColumn("IsStockDepartmentControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockDepartmentControl)
            Me.columnIsAllowGRRWithoutPO = New Global.System.Data.DataColumn("IsAllowGRRWithoutPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowGRRWithoutPO)
            Me.columnIsAllowGRNItemWithoutPO = New Global.System.Data.DataColumn("IsAllowGRNItemWithoutPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowGRNItemWithoutPO)
            Me.columnIsAllowGRNQuantityOverPO = New Global.System.Data.DataColumn("IsAllowGRNQuantityOverPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowGRNQuantityOverPO)
            Me.columnIsAllowPOWithoutCheckoutGRA = New Global.System.Data.DataColumn("IsAllowPOWithoutCheckoutGRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowPOWithoutCheckoutGRA)
            Me.columnIsAllowGoodsReturnNote = New Global.System.Data.DataColumn("IsAllowGoodsReturnNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowGoodsReturnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupplier", New Global.System.Data.DataColumn() {Me.columnAcSupplierID}, true))
            Me.columnAcSupplierID.AllowDBNull = false
            Me.columnAcSupplierID.Unique = true
            Me.columnAcSupplierID.Caption = "Supplier ID"
            Me.columnAcSupplierID.MaxLength = 20
            Me.columnAcSupplierName.AllowDBNull = false
            Me.columnAcSupplierName.Caption = "Name"
            Me.columnAcSupplierName.MaxLength = 100
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcSupGroupID.AllowDBNull = false
            Me.columnAcSupGroupID.Caption = "Group ID"
            Me.columnAcSupGroupID.MaxLength = 20
            Me.columnAcSupUDGroupID.AllowDBNull = false
            Me.columnAcSupUDGroupID.Caption = "UD Group ID"
            Me.columnAcSupUDGroupID.MaxLength = 20
            Me.columnBillingAddress1.Caption = "Address 1"
            Me.columnBillingAddress1.MaxLength = 100
            Me.columnBillingAddress2.Caption = "Address 2"
            Me.columnBillingAddress2.MaxLength = 100
            Me.columnBillingAddress3.Caption = "Address 3"
            Me.columnBillingAddress3.MaxLength = 100
            Me.columnBillingAddress4.Caption = "Address 4"
            Me.columnBillingAddress4.MaxLength = 100
            Me.columnBillingTel1.Caption = "Tel 1"
            Me.columnBillingTel1.MaxLength = 100
            Me.columnBillingTel2.Caption = "Tel 2"
            Me.columnBillingTel2.MaxLength = 100
            Me.columnBillingFax1.Caption = "Fax 1"
            Me.columnBillingFax1.MaxLength = 100
            Me.columnBillingFax2.Caption = "Fax 2"
            Me.columnBillingFax2.MaxLength = 100
            Me.columnBillingPostalCode.Caption = "Postal Code"
            Me.columnBillingPostalCode.MaxLength = 10
            Me.columnBillingContact1.Caption = "Contact 1"
            Me.columnBillingContact1.MaxLength = 100
            Me.columnBillingContact2.Caption = "Contact 2"
            Me.columnBillingContact2.MaxLength = 100
            Me.columnBillingEmail.Caption = "Email"
            Me.columnBillingEmail.MaxLength = 100
            Me.columnBillingHomePage.Caption = "Home Page"
            Me.columnBillingHomePage.MaxLength = 100
            Me.columnBillingBankAccountInfo.Caption = "Bank Account"
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcSupGroupDesc.AllowDBNull = false
            Me.columnAcSupGroupDesc.Caption = "Group Description"
            Me.columnAcSupGroupDesc.MaxLength = 100
            Me.columnAcSupUDGroupDesc.AllowDBNull = false
            Me.columnAcSupUDGroupDesc.Caption = "UD Group Description"
            Me.columnAcSupUDGroupDesc.MaxLength = 100
            Me.columnAcTermDesc.AllowDBNull = false
            Me.columnAcTermDesc.Caption = "Term Description"
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnAcCurrencyDesc.AllowDBNull = false
            Me.columnAcCurrencyDesc.Caption = "Currency Description"
            Me.columnAcCurrencyDesc.MaxLength = 100
            Me.columnIsGSTRegister.AllowDBNull = false
            Me.columnIsGSTRegister.Caption = "Is GST Registered"
            Me.columnIsGSTRegister.MaxLength = 1
            Me.columnGSTRegisterNumber.Caption = "GST Registration Number"
            Me.columnGSTRegisterNumber.MaxLength = 30
            Me.columnIsGSTSelfBilled.AllowDBNull = false
            Me.columnIsGSTSelfBilled.Caption = "GST Self-Billed"
            Me.columnIsGSTSelfBilled.MaxLength = 1
            Me.columnGSTSelfBilledApprovalNumber.Caption = "RMCD Approval Number (Self-Billed)"
            Me.columnGSTSelfBilledApprovalNumber.MaxLength = 30
            Me.columnBusinessRegisterNumber.Caption = "Business Register Number"
            Me.columnBusinessRegisterNumber.MaxLength = 30
            Me.columnAcTaxID.Caption = "Purchase Tax Code (GST)"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnAcSupplierNickName.Caption = "Nick Name"
            Me.columnAcSupplierNickName.MaxLength = 100
            Me.columnPurchasePriceIsGSTInclusive.AllowDBNull = false
            Me.columnPurchasePriceIsGSTInclusive.Caption = "Is GST Inclusive for Purchase Price"
            Me.columnPurchasePriceIsGSTInclusive.MaxLength = 1
            Me.columnIsPurchaseStockBySKU.AllowDBNull = false
            Me.columnIsPurchaseStockBySKU.Caption = "Is Purchase Stock By SKU"
            Me.columnIsPurchaseStockBySKU.MaxLength = 1
            Me.columnTaxSLTRegistrationNo.Caption = "Sales Tax Registration Number"
            Me.columnTaxSLTRegistrationNo.MaxLength = 40
            Me.columnTaxSVTRegistrationNo.Caption = "Service Tax Registration Number"
            Me.columnTaxSVTRegistrationNo.MaxLength = 40
            Me.columnAcTaxIDSST.Caption = "Purchase Tax Code (SST)"
            Me.columnAcTaxIDSST.MaxLength = 20
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Certificate Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnIsAllowExceedCreditTerm.AllowDBNull = false
            Me.columnIsAllowExceedCreditTerm.Caption = "Is Allow Exceed Credit Term"
            Me.columnIsAllowExceedCreditTerm.DefaultValue = CType("Y",String)
            Me.columnIsAllowExceedCreditTerm.MaxLength = 1
            Me.columnIsAllowExceedCreditLimit.AllowDBNull = false
            Me.columnIsAllowExceedCreditLimit.Caption = "Is Allow Exceed Credit Limit"
            Me.columnIsAllowExceedCreditLimit.DefaultValue = CType("Y",String)
            Me.columnIsAllowExceedCreditLimit.MaxLength = 1
            Me.columnLocalCreditLimit.AllowDBNull = false
            Me.columnLocalCreditLimit.Caption = "Local Credit Limit"
            Me.columnLocalCreditLimit.DefaultValue = CType(0,Decimal)
            Me.columnLocalBalanceAmount.AllowDBNull = false
            Me.columnLocalBalanceAmount.Caption = "Local Balance Amount"
            Me.columnLocalBalanceAmount.DefaultValue = CType(0,Decimal)
            Me.columnFastOrderDataSource.AllowDBNull = false
            Me.columnFastOrderDataSource.Caption = "Fast Order Data Source"
            Me.columnFastOrderDataSource.DefaultValue = CType("ALL",String)
            Me.columnFastOrderDataSource.MaxLength = 10
            Me.columnSupplierExtraRemark1.Caption = "Supplier Extra Remark 1"
            Me.columnSupplierExtraRemark1.MaxLength = 100
            Me.columnSupplierExtraRemark2.Caption = "Supplier Extra Remark 2"
            Me.columnSupplierExtraRemark2.MaxLength = 100
            Me.columnSupplierExtraRemark3.Caption = "Supplier Extra Remark 3"
            Me.columnSupplierExtraRemark3.MaxLength = 100
            Me.columnSupplierExtraRemark4.Caption = "Supplier Extra Remark 4"
            Me.columnSupplierExtraRemark4.MaxLength = 100
            Me.columnSupplierExtraRemark5.Caption = "Supplier Extra Remark 5"
            Me.columnSupplierExtraRemark5.MaxLength = 100
            Me.columnSupplierExtraRemark6.Caption = "Supplier Extra Remark 6"
            Me.columnSupplierExtraRemark6.MaxLength = 100
            Me.columnSupplierExtraRemark7.Caption = "Supplier Extra Remark 7"
            Me.columnSupplierExtraRemark7.MaxLength = 100
            Me.columnSupplierExtraRemark8.Caption = "Supplier Extra Remark 8"
            Me.columnSupplierExtraRemark8.MaxLength = 100
            Me.columnSupplierExtraRemark9.Caption = "Supplier Extra Remark 9"
            Me.columnSupplierExtraRemark9.MaxLength = 100
            Me.columnSupplierExtraRemark10.Caption = "Supplier Extra Remark 10"
            Me.columnSupplierExtraRemark10.MaxLength = 100
            Me.columnIsEnablePurchaseBySupplierSKU.AllowDBNull = false
            Me.columnIsEnablePurchaseBySupplierSKU.Caption = "Enable Purchase By Supplier SKU"
            Me.columnIsEnablePurchaseBySupplierSKU.DefaultValue = CType("N",String)
            Me.columnIsEnablePurchaseBySupplierSKU.MaxLength = 1
            Me.columnIsEnablePurchaseByLocationZone.AllowDBNull = false
            Me.columnIsEnablePurchaseByLocationZone.Caption = "Enable Purchase By Location Zone"
            Me.columnIsEnablePurchaseByLocationZone.DefaultValue = CType("N",String)
            Me.columnIsEnablePurchaseByLocationZone.MaxLength = 1
            Me.columnAcLocationZoneID.Caption = "Location Zone ID"
            Me.columnAcLocationZoneID.MaxLength = 40
            Me.columnIsEnablePurchaseByMinimumOrderValue.AllowDBNull = false
            Me.columnIsEnablePurchaseByMinimumOrderValue.Caption = "Enable Purchase By Minimum Order Value"
            Me.columnIsEnablePurchaseByMinimumOrderValue.DefaultValue = CType("N",String)
            Me.columnIsEnablePurchaseByMinimumOrderValue.MaxLength = 1
            Me.columnMinimumOrderValue.AllowDBNull = false
            Me.columnMinimumOrderValue.Caption = "Minimum Order Value"
            Me.columnMinimumOrderValue.DefaultValue = CType(0,Decimal)
            Me.columnIsEnablePurchaseExpiry.AllowDBNull = false
            Me.columnIsEnablePurchaseExpiry.Caption = "Enable Purchase Expiry"
            Me.columnIsEnablePurchaseExpiry.DefaultValue = CType("N",String)
            Me.columnIsEnablePurchaseExpiry.MaxLength = 1
            Me.columnPurchaseExpiryDays.AllowDBNull = false
            Me.columnPurchaseExpiryDays.Caption = "Purchase Expiry Days"
            Me.columnPurchaseExpiryDays.DefaultValue = CType(9999,Integer)
            Me.columnIsEnableVoidExpiredPurchase.AllowDBNull = false
            Me.columnIsEnableVoidExpiredPurchase.Caption = "Enable Void Expired Purchase"
            Me.columnIsEnableVoidExpiredPurchase.DefaultValue = CType("N",String)
            Me.columnIsEnableVoidExpiredPurchase.MaxLength = 1
            Me.columnIsEnablePurchaseLimit.AllowDBNull = false
            Me.columnIsEnablePurchaseLimit.Caption = "Enable Purchase Limit"
            Me.columnIsEnablePurchaseLimit.DefaultValue = CType("N",String)
            Me.columnIsEnablePurchaseLimit.MaxLength = 1
            Me.columnLocalPurchaseLimit.AllowDBNull = false
            Me.columnLocalPurchaseLimit.Caption = "Local Purchase Limit"
            Me.columnLocalPurchaseLimit.DefaultValue = CType(0,Decimal)
            Me.columnLocalPurchaseBalance.AllowDBNull = false
            Me.columnLocalPurchaseBalance.Caption = "Local Purchase Balance"
            Me.columnLocalPurchaseBalance.DefaultValue = CType(0,Decimal)
            Me.columnAcLocationZoneDesc.Caption = "Location Zone Description"
            Me.columnAcLocationZoneDesc.MaxLength = 100
            Me.columnWhatsAppID.Caption = "WhatsApp Number"
            Me.columnWhatsAppID.MaxLength = 20
            Me.columnEInvoiceRegName.Caption = "Registration Name (E-Invoice)"
            Me.columnEInvoiceRegName.MaxLength = 300
            Me.columnEInvoiceRegTIN.Caption = "TIN (E-Invoice)"
            Me.columnEInvoiceRegTIN.MaxLength = 40
            Me.columnEInvoiceRegNumber.Caption = "Registration Number (E-Invoice)"
            Me.columnEInvoiceRegNumber.MaxLength = 40
            Me.columnEInvoiceIsMalaysian.AllowDBNull = false
            Me.columnEInvoiceIsMalaysian.Caption = "Is Malaysian (E-Invoice)"
            Me.columnEInvoiceIsMalaysian.DefaultValue = CType("Y",String)
            Me.columnEInvoiceIsMalaysian.MaxLength = 1
            Me.columnEInvoiceRegType.AllowDBNull = false
            Me.columnEInvoiceRegType.Caption = "Registration Number Type (E-Invoice)"
            Me.columnEInvoiceRegType.DefaultValue = CType("BRN",String)
            Me.columnEInvoiceRegType.MaxLength = 20
            Me.columnEInvoiceRegNumber_NRIC.Caption = "Registration Number (NRIC) (E-Invoice)"
            Me.columnEInvoiceRegNumber_NRIC.MaxLength = 40
            Me.columnEInvoiceRegNumber_PASSPORT.Caption = "Registration Number (PASSPORT) (E-Invoice)"
            Me.columnEInvoiceRegNumber_PASSPORT.MaxLength = 40
            Me.columnEInvoiceRegNumber_BRN.Caption = "Registration Number (BRN) (E-Invoice)"
            Me.columnEInvoiceRegNumber_BRN.MaxLength = 40
            Me.columnEInvoiceRegNumber_ARMY.Caption = "Registration Number (ARMY) (E-Invoice)"
            Me.columnEInvoiceRegNumber_ARMY.MaxLength = 40
            Me.columnEInvoiceRegSSTNumber.Caption = "SST Number (E-Invoice)"
            Me.columnEInvoiceRegSSTNumber.MaxLength = 40
            Me.columnEInvoiceRegTourismTaxRegNumber.Caption = "Tourism Tax Number (E-Invoice)"
            Me.columnEInvoiceRegTourismTaxRegNumber.MaxLength = 40
            Me.columnEInvoiceRegEmail.Caption = "Email (E-Invoice)"
            Me.columnEInvoiceRegEmail.MaxLength = 320
            Me.columnAcEInvoiceSupplierMSICID.Caption = "MSIC ID (E-Invoice)"
            Me.columnAcEInvoiceSupplierMSICID.MaxLength = 20
            Me.columnEInvoiceRegBusinessActivityDescription.Caption = "Business Activity Description (E-Invoice)"
            Me.columnEInvoiceRegBusinessActivityDescription.MaxLength = 300
            Me.columnEInvoiceRegContactNumber.Caption = "Contact Number (E-Invoice)"
            Me.columnEInvoiceRegContactNumber.MaxLength = 15
            Me.columnEInvoiceAddressLine0.Caption = "Address Line 0 (E-Invoice)"
            Me.columnEInvoiceAddressLine0.MaxLength = 150
            Me.columnEInvoiceAddressLine1.Caption = "Address Line 1 (E-Invoice)"
            Me.columnEInvoiceAddressLine1.MaxLength = 150
            Me.columnEInvoiceAddressLine2.Caption = "Address Line 3 (E-Invoice)"
            Me.columnEInvoiceAddressLine2.MaxLength = 150
            Me.columnEInvoiceAddressPostalZone.Caption = "Postal Zone (E-Invoice)"
            Me.columnEInvoiceAddressPostalZone.MaxLength = 50
            Me.columnEInvoiceAddressCityName.Caption = "City Name (E-Invoice)"
            Me.columnEInvoiceAddressCityName.MaxLength = 50
            Me.columnAcEInvoiceAddressStateID.Caption = "State ID (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID.Caption = "Country ID (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID.MaxLength = 20
            Me.columnEInvoiceIsEnabledTINValidation.AllowDBNull = false
            Me.columnEInvoiceIsEnabledTINValidation.Caption = "Is Enabled TIN Validation (E-Invoice)"
            Me.columnEInvoiceIsEnabledTINValidation.DefaultValue = CType("N",String)
            Me.columnEInvoiceIsEnabledTINValidation.MaxLength = 1
            Me.columnEInvoiceIsEnabledAutoTINValidation.AllowDBNull = false
            Me.columnEInvoiceIsEnabledAutoTINValidation.Caption = "Is Enabled Auto TIN Validation (E-Invoice)"
            Me.columnEInvoiceIsEnabledAutoTINValidation.DefaultValue = CType("N",String)
            Me.columnEInvoiceIsEnabledAutoTINValidation.MaxLength = 1
            Me.columnEInvoiceIsTINValidateSuccess.AllowDBNull = false
            Me.columnEInvoiceIsTINValidateSuccess.Caption = "Is TIN Validate Success (E-Invoice)"
            Me.columnEInvoiceIsTINValidateSuccess.DefaultValue = CType("N",String)
            Me.columnEInvoiceIsTINValidateSuccess.MaxLength = 1
            Me.columnEInvoiceTINValidateDateTime.Caption = "TIN Validate DateTime (E-Invoice)"
            Me.columnEInvoiceTINValidateBy.Caption = "TIN Validate By (E-Invoice)"
            Me.columnEInvoiceTINValidateBy.MaxLength = 20
            Me.columnEInvoiceTINValidateRequestBody.Caption = "TIN Validate Request Body (E-Invoice)"
            Me.columnEInvoiceTINValidateResponseBody.Caption = "TIN Validate Response Body (E-Invoice)"
            Me.columnEInvoiceTINValidateResponseStatus.Caption = "TIN Validate Response Status (E-Invoice)"
            Me.columnEInvoiceTINValidateResponseStatus.MaxLength = 20
            Me.columnEInvoiceTINValidateProcessLog.Caption = "TIN Validate Process Log (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc.Caption = "State Description (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc.MaxLength = 100
            Me.columnAcEInvoiceSupplierMSICDesc.Caption = "MSIC Description (E-Invoice)"
            Me.columnEInvoiceIsSelfBilledSupplier.AllowDBNull = false
            Me.columnEInvoiceIsSelfBilledSupplier.Caption = "Is Self-Billed Supplier (E-Invoice)"
            Me.columnEInvoiceIsSelfBilledSupplier.DefaultValue = CType("N",String)
            Me.columnEInvoiceIsSelfBilledSupplier.MaxLength = 1
            Me.columnEInvoicePeppolReceiverID.Caption = "Peppol Receiver ID (E-Invoice)"
            Me.columnEInvoicePeppolReceiverID.MaxLength = 50
            Me.columnAcEInvoiceItemClassificationID.AllowDBNull = false
            Me.columnAcEInvoiceItemClassificationID.Caption = "Item Classification ID (E-Invoice)"
            Me.columnAcEInvoiceItemClassificationID.MaxLength = 20
            Me.columnAcEInvoiceItemClassificationDesc.Caption = "Item Classification Description (E-Invoice)"
            Me.columnIsStockDepartmentControl.AllowDBNull = false
            Me.columnIsStockDepartmentControl.DefaultValue = CType("N",String)
            Me.columnIsStockDepartmentControl.MaxLength = 1
            Me.columnIsAllowGRRWithoutPO.AllowDBNull = false
            Me.columnIsAllowGRRWithoutPO.DefaultValue = CType("Y",String)
            Me.columnIsAllowGRRWithoutPO.MaxLength = 1
            Me.columnIsAllowGRNItemWithoutPO.AllowDBNull = false
            Me.columnIsAllowGRNItemWithoutPO.DefaultValue = CType("Y",String)
            Me.columnIsAllowGRNItemWithoutPO.MaxLength = 1
            Me.columnIsAllowGRNQuantityOverPO.AllowDBNull = false
            Me.columnIsAllowGRNQuantityOverPO.DefaultValue = CType("Y",String)
            Me.columnIsAllowGRNQuantityOverPO.MaxLength = 1
            Me.columnIsAllowPOWithoutCheckoutGRA.AllowDBNull = false
            Me.columnIsAllowPOWithoutCheckoutGRA.DefaultValue = CType("Y",String)
            Me.columnIsAllowPOWithoutCheckoutGRA.MaxLength = 1
            Me.columnIsAllowGoodsReturnNote.AllowDBNull = false
            Me.columnIsAllowGoodsReturnNote.DefaultValue = CType("Y",String)
            Me.columnIsAllowGoodsReturnNote.MaxLength = 1
        End Sub
        
    End Class
    
End Class

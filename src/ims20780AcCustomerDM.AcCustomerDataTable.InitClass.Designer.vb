Option Strict Off
Option Explicit On

Partial Public Class ims20780AcCustomerDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCustomerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCustomerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcAreaID = New Global.System.Data.DataColumn("AcAreaID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAreaID)
            Me.columnAcCusGroupID = New Global.System.Data.DataColumn("AcCusGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusGroupID)
            Me.columnAcCusUDGroupID = New Global.System.Data.DataColumn("AcCusUDGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusUDGroupID)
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
            Me.columnAcCustomerNickName = New Global.System.Data.DataColumn("AcCustomerNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerNickName)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnIsMember = New Global.System.Data.DataColumn("IsMember", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMember)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnMobileNo = New Global.System.Data.DataColumn("MobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo)
            Me.columnIdentityNo = New Global.System.Data.DataColumn("IdentityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityNo)
            Me.columnMemberJoinDate = New Global.System.Data.DataColumn("MemberJoinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberJoinDate)
            Me.columnMemberExpireDate = New Global.System.Data.DataColumn("MemberExpireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberExpireDate)
            Me.columnMemberMarriageDate = New Global.System.Data.DataColumn("MemberMarriageDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberMarriageDate)
            Me.columnAcMemberEthnicID = New Global.System.Data.DataColumn("AcMemberEthnicID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberEthnicID)
            Me.columnAcMemberIncomeID = New Global.System.Data.DataColumn("AcMemberIncomeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberIncomeID)
            Me.columnAcMemberOccupationID = New Global.System.Data.DataColumn("AcMemberOccupationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberOccupationID)
            Me.columnMemberPointBalance = New Global.System.Data.DataColumn("MemberPointBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberPointBalance)
            Me.columnMemberPointAccumulated = New Global.System.Data.DataColumn("MemberPointAccumulated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberPointAccumulated)
            Me.columnPriceCode = New Global.System.Data.DataColumn("PriceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCode)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
            Me.columnIsAllowPrintStatement = New Global.System.Data.DataColumn("IsAllowPrintStatement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowPrintStatement)
            Me.columnIsAllowExceedCreditTerm = New Global.System.Data.DataColumn("IsAllowExceedCreditTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditTerm)
            Me.columnIsAllowExceedCreditLimit = New Global.System.Data.DataColumn("IsAllowExceedCreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditLimit)
            Me.columnLocalCreditLimit = New Global.System.Data.DataColumn("LocalCreditLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCreditLimit)
            Me.columnLocalBalanceAmount = New Global.System.Data.DataColumn("LocalBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalBalanceAmount)
            Me.columnAcCusGroupDesc = New Global.System.Data.DataColumn("AcCusGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusGroupDesc)
            Me.columnAcCusUDGroupDesc = New Global.System.Data.DataColumn("AcCusUDGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusUDGroupDesc)
            Me.columnAcAreaDesc = New Global.System.Data.DataColumn("AcAreaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAreaDesc)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcMemberEthnicDesc = New Global.System.Data.DataColumn("AcMemberEthnicDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberEthnicDesc)
            Me.columnAcMemberIncomeDesc = New Global.System.Data.DataColumn("AcMemberIncomeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberIncomeDesc)
            Me.columnAcMemberOccupationDesc = New Global.System.Data.DataColumn("AcMemberOccupationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcMemberOccupationDesc)
            Me.columnAcSalesmanName = New Global.System.Data.DataColumn("AcSalesmanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanName)
            Me.columnAcCurrencyDesc = New Global.System.Data.DataColumn("AcCurrencyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyDesc)
            Me.columnIsGSTRegister = New Global.System.Data.DataColumn("IsGSTRegister", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTRegister)
            Me.columnGSTRegisterNumber = New Global.System.Data.DataColumn("GSTRegisterNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTRegisterNumber)
            Me.columnBusinessRegisterNumber = New Global.System.Data.DataColumn("BusinessRegisterNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessRegisterNumber)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnIsAllowCreditSalesForPOS = New Global.System.Data.DataColumn("IsAllowCreditSalesForPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowCreditSalesForPOS)
            Me.columnMemberNotes = New Global.System.Data.DataColumn("MemberNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNotes)
            Me.columnAcINCardPackageID = New Global.System.Data.DataColumn("AcINCardPackageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardPackageID)
            Me.columnAcINCardPackageDesc = New Global.System.Data.DataColumn("AcINCardPackageDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcINCardPackageDesc)
            Me.columnAcCustomerIDParentID = New Global.System.Data.DataColumn("AcCustomerIDParentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerIDParentID)
            Me.columnAcCustomerIDParentName = New Global.System.Data.DataColumn("AcCustomerIDParentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerIDParentName)
            Me.columnTaxSLTRegistrationNo = New Global.System.Data.DataColumn("TaxSLTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSLTRegistrationNo)
            Me.columnTaxSVTRegistrationNo = New Global.System.Data.DataColumn("TaxSVTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSVTRegistrationNo)
            Me.columnAcTaxIDSST = New Global.System.Data.DataColumn("AcTaxIDSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSST)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnAcEmailGroupCusStatementMID = New Global.System.Data.DataColumn("AcEmailGroupCusStatementMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailGroupCusStatementMID)
            Me.columnAcEmailGroupCusStatementMDesc = New Global.System.Data.DataColumn("AcEmailGroupCusStatementMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailGroupCusStatementMDesc)
            Me.columnAcStockPriceBookMID = New Global.System.Data.DataColumn("AcStockPriceBookMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceBookMID)
            Me.columnAcStockPriceBookMDesc = New Global.System.Data.DataColumn("AcStockPriceBookMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceBookMDesc)
            Me.columnWhatsAppID = New Global.System.Data.DataColumn("WhatsAppID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppID)
            Me.columnIsOptInEReceipt = New Global.System.Data.DataColumn("IsOptInEReceipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOptInEReceipt)
            Me.columnIsOptInPOSEReceiptByEmail = New Global.System.Data.DataColumn("IsOptInPOSEReceiptByEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOptInPOSEReceiptByEmail)
            Me.columnIsOptInPOSEReceiptByWhatsApp = New Global.System.Data.DataColumn("IsOptInPOSEReceiptByWhatsApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOptInPOSEReceiptByWhatsApp)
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
            Me.columnEInvoiceIsNotApplicable = New Global.System.Data.DataColumn("EInvoiceIsNotApplicable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsNotApplicable)
            Me.columnCustomerDiscountType = New Global.System.Data.DataColumn("CustomerDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerDiscountType)
            Me.columnAcWSMechanicID = New Global.System.Data.DataColumn("AcWSMechanicID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSMechanicID)
            Me.columnAcWSVehicleModelID = New Global.System.Data.DataColumn("AcWSVehicleModelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSVehicleModelID)
            Me.columnChassisNo = New Global.System.Data.DataColumn("ChassisNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChassisNo)
            Me.columnEngineNo = New Global.System.Data.DataColumn("EngineNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineNo)
            Me.columnMileage = New Global.System.Data.DataColumn("Mileage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMileage)
            Me.columnNextServiceDate = New Global.System.Data.DataColumn("NextServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextServiceDate)
            Me.columnRegistrationDate = New Global.System.Data.DataColumn("RegistrationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationDate)
            Me.columnRoadExpiry = New Global.System.Data.DataColumn("RoadExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoadExpiry)
            Me.columnDrivingExpiry = New Global.System.Data.DataColumn("DrivingExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrivingExpiry)
            Me.columnAcWSVehicleModelDesc = New Global.System.Data.DataColumn("AcWSVehicleModelDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSVehicleModelDesc)
            Me.columnAcWSMechanicName = New Global.System.Data.DataColumn("AcWSMechanicName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSMechanicName)
            Me.columnEInvoicePeppolReceiverID = New Global.System.Data.DataColumn("EInvoicePeppolReceiverID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePeppolReceiverID)
            Me.columnAcBuilding = New Global.System.Data.DataColumn("AcBuilding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBuilding)
            Me.columnEInvoiceIsForceIndividual = New Global.System.Data.DataColumn("EInvoiceIsForceIndividual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsForceIndividual)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCustomer", New Global.System.Data.DataColumn() {Me.columnAcCustomerID}, true))
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Unique = true
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCustomerName.AllowDBNull = false
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcAreaID.AllowDBNull = false
            Me.columnAcAreaID.MaxLength = 20
            Me.columnAcCusGroupID.AllowDBNull = false
            Me.columnAcCusGroupID.MaxLength = 20
            Me.columnAcCusUDGroupID.AllowDBNull = false
            Me.columnAcCusUDGroupID.MaxLength = 20
            Me.columnBillingAddress1.MaxLength = 100
            Me.columnBillingAddress2.MaxLength = 100
            Me.columnBillingAddress3.MaxLength = 100
            Me.columnBillingAddress4.MaxLength = 100
            Me.columnBillingTel1.MaxLength = 100
            Me.columnBillingTel2.MaxLength = 100
            Me.columnBillingFax1.MaxLength = 100
            Me.columnBillingFax2.MaxLength = 100
            Me.columnBillingPostalCode.MaxLength = 10
            Me.columnBillingContact1.MaxLength = 100
            Me.columnBillingContact2.MaxLength = 100
            Me.columnBillingEmail.MaxLength = 100
            Me.columnBillingHomePage.MaxLength = 100
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCustomerNickName.MaxLength = 100
            Me.columnIsMember.AllowDBNull = false
            Me.columnIsMember.MaxLength = 1
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 1
            Me.columnMemberNo.MaxLength = 100
            Me.columnMobileNo.MaxLength = 100
            Me.columnIdentityNo.MaxLength = 100
            Me.columnAcMemberEthnicID.AllowDBNull = false
            Me.columnAcMemberEthnicID.MaxLength = 20
            Me.columnAcMemberIncomeID.AllowDBNull = false
            Me.columnAcMemberIncomeID.MaxLength = 20
            Me.columnAcMemberOccupationID.AllowDBNull = false
            Me.columnAcMemberOccupationID.MaxLength = 20
            Me.columnMemberPointBalance.AllowDBNull = false
            Me.columnMemberPointAccumulated.AllowDBNull = false
            Me.columnPriceCode.AllowDBNull = false
            Me.columnPriceCode.MaxLength = 1
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.MaxLength = 20
            Me.columnIsAllowPrintStatement.AllowDBNull = false
            Me.columnIsAllowPrintStatement.Caption = "Print Statement"
            Me.columnIsAllowExceedCreditTerm.AllowDBNull = false
            Me.columnIsAllowExceedCreditTerm.Caption = "Is Allow Exceed Credit Term"
            Me.columnIsAllowExceedCreditLimit.AllowDBNull = false
            Me.columnIsAllowExceedCreditLimit.Caption = "Is Allow Exceed Credit Limit"
            Me.columnLocalCreditLimit.AllowDBNull = false
            Me.columnLocalCreditLimit.Caption = "Local Credit Limit"
            Me.columnLocalBalanceAmount.AllowDBNull = false
            Me.columnLocalBalanceAmount.Caption = "Local Balance Amount"
            Me.columnAcCusGroupDesc.MaxLength = 100
            Me.columnAcCusUDGroupDesc.MaxLength = 100
            Me.columnAcAreaDesc.MaxLength = 100
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnAcMemberEthnicDesc.MaxLength = 100
            Me.columnAcMemberIncomeDesc.MaxLength = 100
            Me.columnAcMemberOccupationDesc.MaxLength = 100
            Me.columnAcSalesmanName.MaxLength = 100
            Me.columnAcCurrencyDesc.Caption = "Currency Description"
            Me.columnAcCurrencyDesc.MaxLength = 100
            Me.columnIsGSTRegister.AllowDBNull = false
            Me.columnIsGSTRegister.Caption = "Is GST Registered"
            Me.columnIsGSTRegister.MaxLength = 1
            Me.columnGSTRegisterNumber.Caption = "GST Registration Number"
            Me.columnGSTRegisterNumber.MaxLength = 30
            Me.columnBusinessRegisterNumber.Caption = "Business Register Number"
            Me.columnBusinessRegisterNumber.MaxLength = 30
            Me.columnAcTaxID.Caption = "Supply Tax Code (GST)"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnIsAllowCreditSalesForPOS.AllowDBNull = false
            Me.columnIsAllowCreditSalesForPOS.Caption = "Allowed Credit Sales for POS?"
            Me.columnIsAllowCreditSalesForPOS.DefaultValue = "N"
            Me.columnIsAllowCreditSalesForPOS.MaxLength = 1
            Me.columnMemberNotes.Caption = "Member Notes"
            Me.columnAcINCardPackageID.Caption = "INCard Package ID"
            Me.columnAcINCardPackageID.MaxLength = 20
            Me.columnAcINCardPackageDesc.Caption = "INCard Package Description"
            Me.columnAcINCardPackageDesc.MaxLength = 100
            Me.columnAcCustomerIDParentID.AllowDBNull = false
            Me.columnAcCustomerIDParentID.Caption = "Customer ID (Parent)"
            Me.columnAcCustomerIDParentName.Caption = "Customer Name (Parent)"
            Me.columnTaxSLTRegistrationNo.Caption = "Sales Tax Registration Number"
            Me.columnTaxSLTRegistrationNo.MaxLength = 40
            Me.columnTaxSVTRegistrationNo.Caption = "Service Tax Registration Number"
            Me.columnTaxSVTRegistrationNo.MaxLength = 40
            Me.columnAcTaxIDSST.Caption = "Supply Tax Code (SST)"
            Me.columnAcTaxIDSST.MaxLength = 20
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Certificate Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnAcEmailGroupCusStatementMID.Caption = "Email Group (Statement) ID"
            Me.columnAcEmailGroupCusStatementMID.MaxLength = 20
            Me.columnAcEmailGroupCusStatementMDesc.Caption = "Email Group (Statement) Description"
            Me.columnAcEmailGroupCusStatementMDesc.MaxLength = 100
            Me.columnAcStockPriceBookMID.Caption = "Default Price Book"
            Me.columnAcStockPriceBookMID.MaxLength = 20
            Me.columnAcStockPriceBookMDesc.Caption = "Default Price Book Desription"
            Me.columnAcStockPriceBookMDesc.MaxLength = 100
            Me.columnWhatsAppID.Caption = "WhatsApp Number"
            Me.columnWhatsAppID.MaxLength = 20
            Me.columnIsOptInEReceipt.AllowDBNull = false
            Me.columnIsOptInEReceipt.Caption = "Is Opt In E-Receipt"
            Me.columnIsOptInEReceipt.DefaultValue = "N"
            Me.columnIsOptInEReceipt.MaxLength = 1
            Me.columnIsOptInPOSEReceiptByEmail.AllowDBNull = false
            Me.columnIsOptInPOSEReceiptByEmail.Caption = "Is Opt In POS E-Receipt by Email"
            Me.columnIsOptInPOSEReceiptByEmail.DefaultValue = "N"
            Me.columnIsOptInPOSEReceiptByEmail.MaxLength = 1
            Me.columnIsOptInPOSEReceiptByWhatsApp.AllowDBNull = false
            Me.columnIsOptInPOSEReceiptByWhatsApp.Caption = "Is Opt In POS E-Receipt By WhatsApp"
            Me.columnIsOptInPOSEReceiptByWhatsApp.DefaultValue = "N"
            Me.columnIsOptInPOSEReceiptByWhatsApp.MaxLength = 1
            Me.columnEInvoiceRegName.Caption = "Registration Name (E-Invoice)"
            Me.columnEInvoiceRegName.MaxLength = 300
            Me.columnEInvoiceRegTIN.Caption = "TIN (E-Invoice)"
            Me.columnEInvoiceRegTIN.MaxLength = 40
            Me.columnEInvoiceRegNumber.Caption = "Registration Number (E-Invoice)"
            Me.columnEInvoiceRegNumber.MaxLength = 40
            Me.columnEInvoiceIsMalaysian.AllowDBNull = false
            Me.columnEInvoiceIsMalaysian.Caption = "Is Malaysian (E-Invoice)"
            Me.columnEInvoiceIsMalaysian.DefaultValue = "Y"
            Me.columnEInvoiceIsMalaysian.MaxLength = 1
            Me.columnEInvoiceRegType.AllowDBNull = false
            Me.columnEInvoiceRegType.Caption = "Registration Number Type (E-Invoice)"
            Me.columnEInvoiceRegType.DefaultValue = "BRN"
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
            Me.columnEInvoiceIsEnabledTINValidation.DefaultValue = "N"
            Me.columnEInvoiceIsEnabledTINValidation.MaxLength = 1
            Me.columnEInvoiceIsEnabledAutoTINValidation.AllowDBNull = false
            Me.columnEInvoiceIsEnabledAutoTINValidation.Caption = "Is Enabled Auto TIN Validation (E-Invoice)"
            Me.columnEInvoiceIsEnabledAutoTINValidation.DefaultValue = "N"
            Me.columnEInvoiceIsEnabledAutoTINValidation.MaxLength = 1
            Me.columnEInvoiceIsTINValidateSuccess.AllowDBNull = false
            Me.columnEInvoiceIsTINValidateSuccess.Caption = "Is TIN Validate Success (E-Invoice)"
            Me.columnEInvoiceIsTINValidateSuccess.DefaultValue = "N"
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
            Me.columnEInvoiceIsNotApplicable.AllowDBNull = false
            Me.columnEInvoiceIsNotApplicable.Caption = "E-Invoice Is Not Applicable (E-Invoice)"
            Me.columnEInvoiceIsNotApplicable.DefaultValue = "N"
            Me.columnEInvoiceIsNotApplicable.MaxLength = 1
            Me.columnCustomerDiscountType.Caption = "Discount"
            Me.columnCustomerDiscountType.MaxLength = 20
            Me.columnAcWSMechanicID.Caption = "Mechanic ID"
            Me.columnAcWSMechanicID.MaxLength = 20
            Me.columnAcWSVehicleModelID.Caption = "Vehicle Model ID"
            Me.columnAcWSVehicleModelID.MaxLength = 100
            Me.columnChassisNo.Caption = "Chassis No"
            Me.columnChassisNo.MaxLength = 50
            Me.columnEngineNo.Caption = "Engine No"
            Me.columnEngineNo.MaxLength = 50
            Me.columnNextServiceDate.Caption = "Next Service Date"
            Me.columnRegistrationDate.Caption = "Registration Date"
            Me.columnRoadExpiry.Caption = "Road Expiry"
            Me.columnDrivingExpiry.Caption = "Driving Expiry"
            Me.columnAcWSVehicleModelDesc.Caption = "Vehicle Model Description"
            Me.columnAcWSVehicleModelDesc.MaxLength = 100
            Me.columnAcWSMechanicName.Caption = "Mechanic Name"
            Me.columnAcWSMechanicName.MaxLength = 100
            Me.columnEInvoicePeppolReceiverID.Caption = "Peppol Receiver ID (E-Invoice)"
            Me.columnEInvoicePeppolReceiverID.MaxLength = 50
            Me.columnAcBuilding.MaxLength = 20
            Me.columnEInvoiceIsForceIndividual.AllowDBNull = false
            Me.columnEInvoiceIsForceIndividual.Caption = "Is Force Submit Individual"
            Me.columnEInvoiceIsForceIndividual.DefaultValue = "N"
            Me.columnEInvoiceIsForceIndividual.MaxLength = 1
        End Sub
        
    End Class
    
End Class

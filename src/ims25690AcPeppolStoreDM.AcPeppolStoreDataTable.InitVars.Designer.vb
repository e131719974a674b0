Option Strict Off
Option Explicit On

Partial Public Class ims25690AcPeppolStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPeppolStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPeppolStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPeppolStoreID = MyBase.Columns("AcPeppolStoreID")
            Me.columnAcPeppolStoreDesc = MyBase.Columns("AcPeppolStoreDesc")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyContactPerson = MyBase.Columns("CompanyContactPerson")
            Me.columnPeppolId = MyBase.Columns("PeppolId")
            Me.columnPeppolSourceSystem = MyBase.Columns("PeppolSourceSystem")
            Me.columnIsStaging = MyBase.Columns("IsStaging")
            Me.columnPeppolAPIServerBaseUrl = MyBase.Columns("PeppolAPIServerBaseUrl")
            Me.columnParticipantOnboardEndpoint = MyBase.Columns("ParticipantOnboardEndpoint")
            Me.columnUpdateParticipantEndpoint = MyBase.Columns("UpdateParticipantEndpoint")
            Me.columnInvoiceSubmissionEndpoint = MyBase.Columns("InvoiceSubmissionEndpoint")
            Me.columnInvoiceRequeryEndpoint = MyBase.Columns("InvoiceRequeryEndpoint")
            Me.columnIncomingInvoiceRequeryEndpoint = MyBase.Columns("IncomingInvoiceRequeryEndpoint")
            Me.columnRetrievePeppolIDEndpoint = MyBase.Columns("RetrievePeppolIDEndpoint")
            Me.columnPeppolAPIClientID = MyBase.Columns("PeppolAPIClientID")
            Me.columnPeppolAPIClientSecret = MyBase.Columns("PeppolAPIClientSecret")
            Me.columnPeppolAPIVersion = MyBase.Columns("PeppolAPIVersion")
            Me.columnPRSPPrivateKey = MyBase.Columns("PRSPPrivateKey")
            Me.columnFinexusPublicKey = MyBase.Columns("FinexusPublicKey")
            Me.columnTaxpayerOnboardRequestDate = MyBase.Columns("TaxpayerOnboardRequestDate")
            Me.columnTaxpayerOnboardRequestBy = MyBase.Columns("TaxpayerOnboardRequestBy")
            Me.columnTaxpayerOnboardRequestBody = MyBase.Columns("TaxpayerOnboardRequestBody")
            Me.columnTaxpayerOnboardResponseDate = MyBase.Columns("TaxpayerOnboardResponseDate")
            Me.columnTaxpayerOnboardResponseBy = MyBase.Columns("TaxpayerOnboardResponseBy")
            Me.columnTaxpayerOnboardResponseBody = MyBase.Columns("TaxpayerOnboardResponseBody")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnPeppolTenantId = MyBase.Columns("PeppolTenantId")
            Me.columnTaxpayerOnboardResponseSequenceNo = MyBase.Columns("TaxpayerOnboardResponseSequenceNo")
            Me.columnTaxpayerOnboardResponseDesc = MyBase.Columns("TaxpayerOnboardResponseDesc")
            Me.columnTaxpayerOnboardResponseParams = MyBase.Columns("TaxpayerOnboardResponseParams")
            Me.columnTaxpayerOnboardResponseCode = MyBase.Columns("TaxpayerOnboardResponseCode")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnPRSPPublicKey = MyBase.Columns("PRSPPublicKey")
            Me.columnEInvoiceRegName = MyBase.Columns("EInvoiceRegName")
            Me.columnEInvoiceRegTIN = MyBase.Columns("EInvoiceRegTIN")
            Me.columnEInvoiceIsMalaysian = MyBase.Columns("EInvoiceIsMalaysian")
            Me.columnEInvoiceRegType = MyBase.Columns("EInvoiceRegType")
            Me.columnEInvoiceRegNumber = MyBase.Columns("EInvoiceRegNumber")
            Me.columnEInvoiceRegNumber_NRIC = MyBase.Columns("EInvoiceRegNumber_NRIC")
            Me.columnEInvoiceRegNumber_PASSPORT = MyBase.Columns("EInvoiceRegNumber_PASSPORT")
            Me.columnEInvoiceRegNumber_BRN = MyBase.Columns("EInvoiceRegNumber_BRN")
            Me.columnEInvoiceRegNumber_ARMY = MyBase.Columns("EInvoiceRegNumber_ARMY")
            Me.columnEInvoiceRegSSTNumber = MyBase.Columns("EInvoiceRegSSTNumber")
            Me.columnEInvoiceRegTourismTaxRegNumber = MyBase.Columns("EInvoiceRegTourismTaxRegNumber")
            Me.columnAcEInvoiceSupplierMSICID = MyBase.Columns("AcEInvoiceSupplierMSICID")
            Me.columnEInvoiceRegBusinessActivityDescription = MyBase.Columns("EInvoiceRegBusinessActivityDescription")
            Me.columnEInvoiceRegEmail = MyBase.Columns("EInvoiceRegEmail")
            Me.columnEInvoiceRegContactNumber = MyBase.Columns("EInvoiceRegContactNumber")
            Me.columnEInvoiceAddressLine0 = MyBase.Columns("EInvoiceAddressLine0")
            Me.columnEInvoiceAddressLine1 = MyBase.Columns("EInvoiceAddressLine1")
            Me.columnEInvoiceAddressLine2 = MyBase.Columns("EInvoiceAddressLine2")
            Me.columnEInvoiceAddressPostalZone = MyBase.Columns("EInvoiceAddressPostalZone")
            Me.columnEInvoiceAddressCityName = MyBase.Columns("EInvoiceAddressCityName")
            Me.columnAcEInvoiceAddressStateID = MyBase.Columns("AcEInvoiceAddressStateID")
            Me.columnAcEInvoiceAddressCountryID = MyBase.Columns("AcEInvoiceAddressCountryID")
            Me.columnGetIncomingInvoiceCallbackEndpoint = MyBase.Columns("GetIncomingInvoiceCallbackEndpoint")
            Me.columnUpdateTaxpayerDetailsResponseSequenceNo = MyBase.Columns("UpdateTaxpayerDetailsResponseSequenceNo")
            Me.columnUpdateTaxpayerDetailsResponseDesc = MyBase.Columns("UpdateTaxpayerDetailsResponseDesc")
            Me.columnUpdateTaxpayerDetailsResponseParams = MyBase.Columns("UpdateTaxpayerDetailsResponseParams")
            Me.columnUpdateTaxpayerDetailsResponseCode = MyBase.Columns("UpdateTaxpayerDetailsResponseCode")
            Me.columnUpdateTaxpayerDetailsRequestDate = MyBase.Columns("UpdateTaxpayerDetailsRequestDate")
            Me.columnUpdateTaxpayerDetailsRequestBy = MyBase.Columns("UpdateTaxpayerDetailsRequestBy")
            Me.columnUpdateTaxpayerDetailsRequestBody = MyBase.Columns("UpdateTaxpayerDetailsRequestBody")
            Me.columnUpdateTaxpayerDetailsResponseDate = MyBase.Columns("UpdateTaxpayerDetailsResponseDate")
            Me.columnUpdateTaxpayerDetailsResponseBy = MyBase.Columns("UpdateTaxpayerDetailsResponseBy")
            Me.columnUpdateTaxpayerDetailsResponseBody = MyBase.Columns("UpdateTaxpayerDetailsResponseBody")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPeppolStoreID = New Global.System.Data.DataColumn("AcPeppolStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolStoreID)
            Me.columnAcPeppolStoreDesc = New Global.System.Data.DataColumn("AcPeppolStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolStoreDesc)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyContactPerson = New Global.System.Data.DataColumn("CompanyContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyContactPerson)
            Me.columnPeppolId = New Global.System.Data.DataColumn("PeppolId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolId)
            Me.columnPeppolSourceSystem = New Global.System.Data.DataColumn("PeppolSourceSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSourceSystem)
            Me.columnIsStaging = New Global.System.Data.DataColumn("IsStaging", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStaging)
            Me.columnPeppolAPIServerBaseUrl = New Global.System.Data.DataColumn("PeppolAPIServerBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolAPIServerBaseUrl)
            Me.columnParticipantOnboardEndpoint = New Global.System.Data.DataColumn("ParticipantOnboardEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantOnboardEndpoint)
            Me.columnUpdateParticipantEndpoint = New Global.System.Data.DataColumn("UpdateParticipantEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateParticipantEndpoint)
            Me.columnInvoiceSubmissionEndpoint = New Global.System.Data.DataColumn("InvoiceSubmissionEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSubmissionEndpoint)
            Me.columnInvoiceRequeryEndpoint = New Global.System.Data.DataColumn("InvoiceRequeryEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceRequeryEndpoint)
            Me.columnIncomingInvoiceRequeryEndpoint = New Global.System.Data.DataColumn("IncomingInvoiceRequeryEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomingInvoiceRequeryEndpoint)
            Me.columnRetrievePeppolIDEndpoint = New Global.System.Data.DataColumn("RetrievePeppolIDEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetrievePeppolIDEndpoint)
            Me.columnPeppolAPIClientID = New Global.System.Data.DataColumn("PeppolAPIClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolAPIClientID)
            Me.columnPeppolAPIClientSecret = New Global.System.Data.DataColumn("PeppolAPIClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolAPIClientSecret)
            Me.columnPeppolAPIVersion = New Global.System.Data.DataColumn("PeppolAPIVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolAPIVersion)
            Me.columnPRSPPrivateKey = New Global.System.Data.DataColumn("PRSPPrivateKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSPPrivateKey)
            Me.columnFinexusPublicKey = New Global.System.Data.DataColumn("FinexusPublicKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinexusPublicKey)
            Me.columnTaxpayerOnboardRequestDate = New Global.System.Data.DataColumn("TaxpayerOnboardRequestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardRequestDate)
            Me.columnTaxpayerOnboardRequestBy = New Global.System.Data.DataColumn("TaxpayerOnboardRequestBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardRequestBy)
            Me.columnTaxpayerOnboardRequestBody = New Global.System.Data.DataColumn("TaxpayerOnboardRequestBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardRequestBody)
            Me.columnTaxpayerOnboardResponseDate = New Global.System.Data.DataColumn("TaxpayerOnboardResponseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseDate)
            Me.columnTaxpayerOnboardResponseBy = New Global.System.Data.DataColumn("TaxpayerOnboardResponseBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseBy)
            Me.columnTaxpayerOnboardResponseBody = New Global.System.Data.DataColumn("TaxpayerOnboardResponseBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseBody)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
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
            Me.columnPeppolTenantId = New Global.System.Data.DataColumn("PeppolTenantId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolTenantId)
            Me.columnTaxpayerOnboardResponseSequenceNo = New Global.System.Data.DataColumn("TaxpayerOnboardResponseSequenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseSequenceNo)
            Me.columnTaxpayerOnboardResponseDesc = New Global.System.Data.DataColumn("TaxpayerOnboardResponseDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseDesc)
            Me.columnTaxpayerOnboardResponseParams = New Global.System.Data.DataColumn("TaxpayerOnboardResponseParams", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseParams)
            Me.columnTaxpayerOnboardResponseCode = New Global.System.Data.DataColumn("TaxpayerOnboardResponseCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxpayerOnboardResponseCode)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnPRSPPublicKey = New Global.System.Data.DataColumn("PRSPPublicKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSPPublicKey)
            Me.columnEInvoiceRegName = New Global.System.Data.DataColumn("EInvoiceRegName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegName)
            Me.columnEInvoiceRegTIN = New Global.System.Data.DataColumn("EInvoiceRegTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTIN)
            Me.columnEInvoiceIsMalaysian = New Global.System.Data.DataColumn("EInvoiceIsMalaysian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsMalaysian)
            Me.columnEInvoiceRegType = New Global.System.Data.DataColumn("EInvoiceRegType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegType)
            Me.columnEInvoiceRegNumber = New Global.System.Data.DataColumn("EInvoiceRegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber)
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
            Me.columnAcEInvoiceSupplierMSICID = New Global.System.Data.DataColumn("AcEInvoiceSupplierMSICID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceSupplierMSICID)
            Me.columnEInvoiceRegBusinessActivityDescription = New Global.System.Data.DataColumn("EInvoiceRegBusinessActivityDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegBusinessActivityDescription)
            Me.columnEInvoiceRegEmail = New Global.System.Data.DataColumn("EInvoiceRegEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegEmail)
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
            Me.columnGetIncomingInvoiceCallbackEndpoint = New Global.System.Data.DataColumn("GetIncomingInvoiceCallbackEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetIncomingInvoiceCallbackEndpoint)
            Me.columnUpdateTaxpayerDetailsResponseSequenceNo = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseSequenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseSequenceNo)
            Me.columnUpdateTaxpayerDetailsResponseDesc = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseDesc)
            Me.columnUpdateTaxpayerDetailsResponseParams = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseParams", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseParams)
            Me.columnUpdateTaxpayerDetailsResponseCode = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseCode)
            Me.columnUpdateTaxpayerDetailsRequestDate = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsRequestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsRequestDate)
            Me.columnUpdateTaxpayerDetailsRequestBy = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsRequestBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsRequestBy)
            Me.columnUpdateTaxpayerDetailsRequestBody = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsRequestBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsRequestBody)
            Me.columnUpdateTaxpayerDetailsResponseDate = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseDate)
            Me.columnUpdateTaxpayerDetailsResponseBy = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseBy)
            Me.columnUpdateTaxpayerDetailsResponseBody = New Global.System.Data.DataColumn("UpdateTaxpayerDetailsResponseBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTaxpayerDetailsResponseBody)
            Me.columnAcPeppolStoreID.AllowDBNull = false
            Me.columnAcPeppolStoreID.Caption = "Store ID"
            Me.columnAcPeppolStoreID.MaxLength = 20
            Me.columnAcPeppolStoreDesc.AllowDBNull = false
            Me.columnAcPeppolStoreDesc.Caption = "Description"
            Me.columnAcPeppolStoreDesc.MaxLength = 100
            Me.columnCompanyName.Caption = "Company Name"
            Me.columnCompanyName.MaxLength = 255
            Me.columnCompanyContactPerson.Caption = "Company Contact Person"
            Me.columnCompanyContactPerson.MaxLength = 100
            Me.columnPeppolId.AllowDBNull = false
            Me.columnPeppolId.MaxLength = 50
            Me.columnPeppolSourceSystem.MaxLength = 50
            Me.columnIsStaging.AllowDBNull = false
            Me.columnIsStaging.DefaultValue = CType(true,Boolean)
            Me.columnPeppolAPIServerBaseUrl.AllowDBNull = false
            Me.columnPeppolAPIServerBaseUrl.MaxLength = 500
            Me.columnParticipantOnboardEndpoint.MaxLength = 200
            Me.columnUpdateParticipantEndpoint.MaxLength = 200
            Me.columnInvoiceSubmissionEndpoint.MaxLength = 200
            Me.columnInvoiceRequeryEndpoint.MaxLength = 200
            Me.columnIncomingInvoiceRequeryEndpoint.MaxLength = 200
            Me.columnRetrievePeppolIDEndpoint.MaxLength = 200
            Me.columnPeppolAPIClientID.MaxLength = 100
            Me.columnPeppolAPIVersion.MaxLength = 20
            Me.columnTaxpayerOnboardRequestBy.MaxLength = 40
            Me.columnTaxpayerOnboardResponseBy.MaxLength = 40
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnTaxpayerOnboardResponseSequenceNo.MaxLength = 50
            Me.columnTaxpayerOnboardResponseDesc.MaxLength = 255
            Me.columnTaxpayerOnboardResponseCode.MaxLength = 50
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnEInvoiceRegName.MaxLength = 200
            Me.columnEInvoiceRegTIN.MaxLength = 40
            Me.columnEInvoiceIsMalaysian.Caption = "Is Malaysian"
            Me.columnEInvoiceIsMalaysian.MaxLength = 1
            Me.columnEInvoiceRegType.MaxLength = 20
            Me.columnEInvoiceRegNumber.MaxLength = 40
            Me.columnEInvoiceRegNumber_NRIC.MaxLength = 40
            Me.columnEInvoiceRegNumber_PASSPORT.MaxLength = 40
            Me.columnEInvoiceRegNumber_BRN.MaxLength = 40
            Me.columnEInvoiceRegNumber_ARMY.MaxLength = 40
            Me.columnEInvoiceRegSSTNumber.MaxLength = 40
            Me.columnEInvoiceRegTourismTaxRegNumber.MaxLength = 40
            Me.columnAcEInvoiceSupplierMSICID.MaxLength = 20
            Me.columnEInvoiceRegBusinessActivityDescription.MaxLength = 300
            Me.columnEInvoiceRegEmail.MaxLength = 150
            Me.columnEInvoiceRegContactNumber.MaxLength = 50
            Me.columnEInvoiceAddressLine0.MaxLength = 150
            Me.columnEInvoiceAddressLine1.MaxLength = 150
            Me.columnEInvoiceAddressLine2.MaxLength = 150
            Me.columnEInvoiceAddressPostalZone.MaxLength = 50
            Me.columnEInvoiceAddressCityName.MaxLength = 20
            Me.columnAcEInvoiceAddressStateID.Caption = "State ID"
            Me.columnAcEInvoiceAddressStateID.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID.Caption = "Country ID"
            Me.columnAcEInvoiceAddressCountryID.MaxLength = 20
            Me.columnGetIncomingInvoiceCallbackEndpoint.Caption = "Get Incoming Invoice Callback Endpoint"
            Me.columnUpdateTaxpayerDetailsResponseSequenceNo.MaxLength = 50
            Me.columnUpdateTaxpayerDetailsResponseDesc.MaxLength = 255
            Me.columnUpdateTaxpayerDetailsResponseCode.MaxLength = 50
            Me.columnUpdateTaxpayerDetailsRequestBy.MaxLength = 50
            Me.columnUpdateTaxpayerDetailsResponseBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPeppolStoreRow() As AcPeppolStoreRow
            Return CType(Me.NewRow,AcPeppolStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPeppolStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPeppolStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPeppolStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPeppolStoreRowChanged(Me, New AcPeppolStoreRowChangeEvent(CType(e.Row,AcPeppolStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPeppolStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPeppolStoreRowChanging(Me, New AcPeppolStoreRowChangeEvent(CType(e.Row,AcPeppolStoreRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

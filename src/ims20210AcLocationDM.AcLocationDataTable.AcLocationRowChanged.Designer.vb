Partial Public Class ims20210AcLocationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcLocationDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcLocationRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLocationRowChanged As AcLocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLocationRowDeleting As AcLocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcLocationRowDeleted As AcLocationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcLocationRow(ByVal row As AcLocationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcLocationRow( _
                    ByVal AcCompanyName As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address3 As String,  _
                    ByVal Address4 As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal Fax As String,  _
                    ByVal Contact1 As String,  _
                    ByVal Contact2 As String,  _
                    ByVal Attention As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsActive As String,  _
                    ByVal Latitude As Decimal,  _
                    ByVal Longitude As Decimal,  _
                    ByVal AcLocationZoneID As String,  _
                    ByVal AcLocationRegionID As String,  _
                    ByVal AcLocationAreaID As String,  _
                    ByVal AcLocationSizeID As String,  _
                    ByVal AcLocationLevelID As String,  _
                    ByVal AcLocationStateID As String,  _
                    ByVal AcLocationCountryID As String,  _
                    ByVal MobileNo1 As String,  _
                    ByVal MobileNo2 As String,  _
                    ByVal AreaManager As String,  _
                    ByVal BranchManager As String,  _
                    ByVal LocationGPSUrl As String,  _
                    ByVal LocationCompanyName As String,  _
                    ByVal LocationRegistrationNo As String,  _
                    ByVal LocationTaxGstRegistrationNo As String,  _
                    ByVal LocationTaxSVTRegistrationNo As String,  _
                    ByVal LocationTaxSLTRegistrationNo As String,  _
                    ByVal POSReceiptText01 As String,  _
                    ByVal POSReceiptText02 As String,  _
                    ByVal POSReceiptText03 As String,  _
                    ByVal LocationExtraRemark1 As String,  _
                    ByVal LocationExtraRemark2 As String,  _
                    ByVal LocationExtraRemark3 As String,  _
                    ByVal LocationExtraRemark4 As String,  _
                    ByVal LocationExtraRemark5 As String,  _
                    ByVal LocationExtraRemark6 As String,  _
                    ByVal LocationExtraRemark7 As String,  _
                    ByVal LocationExtraRemark8 As String,  _
                    ByVal LocationExtraRemark9 As String,  _
                    ByVal LocationExtraRemark10 As String,  _
                    ByVal OpeningDate As Date,  _
                    ByVal ClosingDate As Date,  _
                    ByVal BusinessHourMonFrom As Date,  _
                    ByVal BusinessHourMonTo As Date,  _
                    ByVal BusinessHourTueFrom As Date,  _
                    ByVal BusinessHourTueTo As Date,  _
                    ByVal BusinessHourWedFrom As Date,  _
                    ByVal BusinessHourWedTo As Date,  _
                    ByVal BusinessHourThuFrom As Date,  _
                    ByVal BusinessHourThuTo As Date,  _
                    ByVal BusinessHourFriFrom As Date,  _
                    ByVal BusinessHourFriTo As Date,  _
                    ByVal BusinessHourSatFrom As Date,  _
                    ByVal BusinessHourSatTo As Date,  _
                    ByVal BusinessHourSunFrom As Date,  _
                    ByVal BusinessHourSunTo As Date,  _
                    ByVal AcLocationZoneDesc As String,  _
                    ByVal AcLocationRegionDesc As String,  _
                    ByVal AcLocationAreaDesc As String,  _
                    ByVal AcLocationSizeDesc As String,  _
                    ByVal AcLocationLevelDesc As String,  _
                    ByVal AcLocationStateDesc As String,  _
                    ByVal AcLocationCountryDesc As String,  _
                    ByVal LocationDBCompanyName As String,  _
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
                    ByVal EInvoiceIsEnableSelfServicePortal As String,  _
                    ByVal EInvoiceSelfServicePortalUrl As String,  _
                    ByVal EInvoiceTELBEBEXTenantID As String,  _
                    ByVal EInvoiceTELBEBEXGalsaRoConfigurationID As String,  _
                    ByVal IsDownloadToPOS As String,  _
                    ByVal EInvoiceTELBEBEXSubmitPlatformVersion As String,  _
                    ByVal EInvoiceSEPQRPrivateKey As String) As AcLocationRow
            Dim rowAcLocationRow As AcLocationRow = CType(Me.NewRow,AcLocationRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanyName, AcLocationID, AcCompanyID, AcLocationDesc, Address1, Address2, Address3, Address4, Phone1, Phone2, Fax, Contact1, Contact2, Attention, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsActive, Latitude, Longitude, AcLocationZoneID, AcLocationRegionID, AcLocationAreaID, AcLocationSizeID, AcLocationLevelID, AcLocationStateID, AcLocationCountryID, MobileNo1, MobileNo2, AreaManager, BranchManager, LocationGPSUrl, LocationCompanyName, LocationRegistrationNo, LocationTaxGstRegistrationNo, LocationTaxSVTRegistrationNo, LocationTaxSLTRegistrationNo, POSReceiptText01, POSReceiptText02, POSReceiptText03, LocationExtraRemark1, LocationExtraRemark2, LocationExtraRemark3, LocationExtraRemark4, LocationExtraRemark5, LocationExtraRemark6, LocationExtraRemark7, LocationExtraRemark8, LocationExtraRemark9, LocationExtraRemark10, OpeningDate, ClosingDate, BusinessHourMonFrom, BusinessHourMonTo, BusinessHourTueFrom, BusinessHourTueTo, BusinessHourWedFrom, BusinessHourWedTo, BusinessHourThuFrom, BusinessHourThuTo, BusinessHourFriFrom, BusinessHourFriTo, BusinessHourSatFrom, BusinessHourSatTo, BusinessHourSunFrom, BusinessHourSunTo, AcLocationZoneDesc, AcLocationRegionDesc, AcLocationAreaDesc, AcLocationSizeDesc, AcLocationLevelDesc, AcLocationStateDesc, AcLocationCountryDesc, LocationDBCompanyName, EInvoiceRegName, EInvoiceRegTIN, EInvoiceRegNumber, EInvoiceIsMalaysian, EInvoiceRegType, EInvoiceRegNumber_NRIC, EInvoiceRegNumber_PASSPORT, EInvoiceRegNumber_BRN, EInvoiceRegNumber_ARMY, EInvoiceRegSSTNumber, EInvoiceRegTourismTaxRegNumber, EInvoiceRegEmail, AcEInvoiceSupplierMSICID, EInvoiceRegBusinessActivityDescription, EInvoiceRegContactNumber, EInvoiceAddressLine0, EInvoiceAddressLine1, EInvoiceAddressLine2, EInvoiceAddressPostalZone, EInvoiceAddressCityName, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID, EInvoiceIsEnabledTINValidation, EInvoiceIsEnabledAutoTINValidation, EInvoiceIsTINValidateSuccess, EInvoiceTINValidateDateTime, EInvoiceTINValidateBy, EInvoiceTINValidateRequestBody, EInvoiceTINValidateResponseBody, EInvoiceTINValidateResponseStatus, EInvoiceTINValidateProcessLog, AcEInvoiceAddressStateDesc, AcEInvoiceSupplierMSICDesc, EInvoiceIsEnableSelfServicePortal, EInvoiceSelfServicePortalUrl, EInvoiceTELBEBEXTenantID, EInvoiceTELBEBEXGalsaRoConfigurationID, IsDownloadToPOS, EInvoiceTELBEBEXSubmitPlatformVersion, EInvoiceSEPQRPrivateKey}
            rowAcLocationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcLocationRow)
            Return rowAcLocationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcLocationID(ByVal AcLocationID As String) As AcLocationRow
            Return CType(Me.Rows.Find(New Object() {AcLocationID}),AcLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcLocationDataTable = CType(MyBase.Clone,AcLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcLocationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnAddress4 = MyBase.Columns("Address4")
            Me.columnPhone1 = MyBase.Columns("Phone1")
            Me.columnPhone2 = MyBase.Columns("Phone2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnContact1 = MyBase.Columns("Contact1")
            Me.columnContact2 = MyBase.Columns("Contact2")
            Me.columnAttention = MyBase.Columns("Attention")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnAcLocationZoneID = MyBase.Columns("AcLocationZoneID")
            Me.columnAcLocationRegionID = MyBase.Columns("AcLocationRegionID")
            Me.columnAcLocationAreaID = MyBase.Columns("AcLocationAreaID")
            Me.columnAcLocationSizeID = MyBase.Columns("AcLocationSizeID")
            Me.columnAcLocationLevelID = MyBase.Columns("AcLocationLevelID")
            Me.columnAcLocationStateID = MyBase.Columns("AcLocationStateID")
            Me.columnAcLocationCountryID = MyBase.Columns("AcLocationCountryID")
            Me.columnMobileNo1 = MyBase.Columns("MobileNo1")
            Me.columnMobileNo2 = MyBase.Columns("MobileNo2")
            Me.columnAreaManager = MyBase.Columns("AreaManager")
            Me.columnBranchManager = MyBase.Columns("BranchManager")
            Me.columnLocationGPSUrl = MyBase.Columns("LocationGPSUrl")
            Me.columnLocationCompanyName = MyBase.Columns("LocationCompanyName")
            Me.columnLocationRegistrationNo = MyBase.Columns("LocationRegistrationNo")
            Me.columnLocationTaxGstRegistrationNo = MyBase.Columns("LocationTaxGstRegistrationNo")
            Me.columnLocationTaxSVTRegistrationNo = MyBase.Columns("LocationTaxSVTRegistrationNo")
            Me.columnLocationTaxSLTRegistrationNo = MyBase.Columns("LocationTaxSLTRegistrationNo")
            Me.columnPOSReceiptText01 = MyBase.Columns("POSReceiptText01")
            Me.columnPOSReceiptText02 = MyBase.Columns("POSReceiptText02")
            Me.columnPOSReceiptText03 = MyBase.Columns("POSReceiptText03")
            Me.columnLocationExtraRemark1 = MyBase.Columns("LocationExtraRemark1")
            Me.columnLocationExtraRemark2 = MyBase.Columns("LocationExtraRemark2")
            Me.columnLocationExtraRemark3 = MyBase.Columns("LocationExtraRemark3")
            Me.columnLocationExtraRemark4 = MyBase.Columns("LocationExtraRemark4")
            Me.columnLocationExtraRemark5 = MyBase.Columns("LocationExtraRemark5")
            Me.columnLocationExtraRemark6 = MyBase.Columns("LocationExtraRemark6")
            Me.columnLocationExtraRemark7 = MyBase.Columns("LocationExtraRemark7")
            Me.columnLocationExtraRemark8 = MyBase.Columns("LocationExtraRemark8")
            Me.columnLocationExtraRemark9 = MyBase.Columns("LocationExtraRemark9")
            Me.columnLocationExtraRemark10 = MyBase.Columns("LocationExtraRemark10")
            Me.columnOpeningDate = MyBase.Columns("OpeningDate")
            Me.columnClosingDate = MyBase.Columns("ClosingDate")
            Me.columnBusinessHourMonFrom = MyBase.Columns("BusinessHourMonFrom")
            Me.columnBusinessHourMonTo = MyBase.Columns("BusinessHourMonTo")
            Me.columnBusinessHourTueFrom = MyBase.Columns("BusinessHourTueFrom")
            Me.columnBusinessHourTueTo = MyBase.Columns("BusinessHourTueTo")
            Me.columnBusinessHourWedFrom = MyBase.Columns("BusinessHourWedFrom")
            Me.columnBusinessHourWedTo = MyBase.Columns("BusinessHourWedTo")
            Me.columnBusinessHourThuFrom = MyBase.Columns("BusinessHourThuFrom")
            Me.columnBusinessHourThuTo = MyBase.Columns("BusinessHourThuTo")
            Me.columnBusinessHourFriFrom = MyBase.Columns("BusinessHourFriFrom")
            Me.columnBusinessHourFriTo = MyBase.Columns("BusinessHourFriTo")
            Me.columnBusinessHourSatFrom = MyBase.Columns("BusinessHourSatFrom")
            Me.columnBusinessHourSatTo = MyBase.Columns("BusinessHourSatTo")
            Me.columnBusinessHourSunFrom = MyBase.Columns("BusinessHourSunFrom")
            Me.columnBusinessHourSunTo = MyBase.Columns("BusinessHourSunTo")
            Me.columnAcLocationZoneDesc = MyBase.Columns("AcLocationZoneDesc")
            Me.columnAcLocationRegionDesc = MyBase.Columns("AcLocationRegionDesc")
            Me.columnAcLocationAreaDesc = MyBase.Columns("AcLocationAreaDesc")
            Me.columnAcLocationSizeDesc = MyBase.Columns("AcLocationSizeDesc")
            Me.columnAcLocationLevelDesc = MyBase.Columns("AcLocationLevelDesc")
            Me.columnAcLocationStateDesc = MyBase.Columns("AcLocationStateDesc")
            Me.columnAcLocationCountryDesc = MyBase.Columns("AcLocationCountryDesc")
            Me.columnLocationDBCompanyName = MyBase.Columns("LocationDBCompanyName")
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
            Me.columnEInvoiceIsEnableSelfServicePortal = MyBase.Columns("EInvoiceIsEnableSelfServicePortal")
            Me.columnEInvoiceSelfServicePortalUrl = MyBase.Columns("EInvoiceSelfServicePortalUrl")
            Me.columnEInvoiceTELBEBEXTenantID = MyBase.Columns("EInvoiceTELBEBEXTenantID")
            Me.columnEInvoiceTELBEBEXGalsaRoConfigurationID = MyBase.Columns("EInvoiceTELBEBEXGalsaRoConfigurationID")
            Me.columnIsDownloadToPOS = MyBase.Columns("IsDownloadToPOS")
            Me.columnEInvoiceTELBEBEXSubmitPlatformVersion = MyBase.Columns("EInvoiceTELBEBEXSubmitPlatformVersion")
            Me.columnEInvoiceSEPQRPrivateKey = MyBase.Columns("EInvoiceSEPQRPrivateKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress3)
            Me.columnAddress4 = New Global.System.Data.DataColumn("Address4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress4)
            Me.columnPhone1 = New Global.System.Data.DataColumn("Phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone1)
            Me.columnPhone2 = New Global.System.Data.DataColumn("Phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnContact1 = New Global.System.Data.DataColumn("Contact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact1)
            Me.columnContact2 = New Global.System.Data.DataColumn("Contact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact2)
            Me.columnAttention = New Global.System.Data.DataColumn("Attention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttention)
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
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnAcLocationZoneID = New Global.System.Data.DataColumn("AcLocationZoneID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationZoneID)
            Me.columnAcLocationRegionID = New Global.System.Data.DataColumn("AcLocationRegionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationRegionID)
            Me.columnAcLocationAreaID = New Global.System.Data.DataColumn("AcLocationAreaID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationAreaID)
            Me.columnAcLocationSizeID = New Global.System.Data.DataColumn("AcLocationSizeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationSizeID)
            Me.columnAcLocationLevelID = New Global.System.Data.DataColumn("AcLocationLevelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationLevelID)
            Me.columnAcLocationStateID = New Global.System.Data.DataColumn("AcLocationStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationStateID)
            Me.columnAcLocationCountryID = New Global.System.Data.DataColumn("AcLocationCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationCountryID)
            Me.columnMobileNo1 = New Global.System.Data.DataColumn("MobileNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo1)
            Me.columnMobileNo2 = New Global.System.Data.DataColumn("MobileNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo2)
            Me.columnAreaManager = New Global.System.Data.DataColumn("AreaManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaManager)
            Me.columnBranchManager = New Global.System.Data.DataColumn("BranchManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchManager)
            Me.columnLocationGPSUrl = New Global.System.Data.DataColumn("LocationGPSUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationGPSUrl)
            Me.columnLocationCompanyName = New Global.System.Data.DataColumn("LocationCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCompanyName)
            Me.columnLocationRegistrationNo = New Global.System.Data.DataColumn("LocationRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationRegistrationNo)
            Me.columnLocationTaxGstRegistrationNo = New Global.System.Data.DataColumn("LocationTaxGstRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationTaxGstRegistrationNo)
            Me.columnLocationTaxSVTRegistrationNo = New Global.System.Data.DataColumn("LocationTaxSVTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationTaxSVTRegistrationNo)
            Me.columnLocationTaxSLTRegistrationNo = New Global.System.Data.DataColumn("LocationTaxSLTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationTaxSLTRegistrationNo)
            Me.columnPOSReceiptText01 = New Global.System.Data.DataColumn("POSReceiptText01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSReceiptText01)
            Me.columnPOSReceiptText02 = New Global.System.Data.DataColumn("POSReceiptText02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSReceiptText02)
            Me.columnPOSReceiptText03 = New Global.System.Data.DataColumn("POSReceiptText03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSReceiptText03)
            Me.columnLocationExtraRemark1 = New Global.System.Data.DataColumn("LocationExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark1)
            Me.columnLocationExtraRemark2 = New Global.System.Data.DataColumn("LocationExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark2)
            Me.columnLocationExtraRemark3 = New Global.System.Data.DataColumn("LocationExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark3)
            Me.columnLocationExtraRemark4 = New Global.System.Data.DataColumn("LocationExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark4)
            Me.columnLocationExtraRemark5 = New Global.System.Data.DataColumn("LocationExtraRemark5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark5)
            Me.columnLocationExtraRemark6 = New Global.System.Data.DataColumn("LocationExtraRemark6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark6)
            Me.columnLocationExtraRemark7 = New Global.System.Data.DataColumn("LocationExtraRemark7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark7)
            Me.columnLocationExtraRemark8 = New Global.System.Data.DataColumn("LocationExtraRemark8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark8)
            Me.columnLocationExtraRemark9 = New Global.System.Data.DataColumn("LocationExtraRemark9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark9)
            Me.columnLocationExtraRemark10 = New Global.System.Data.DataColumn("LocationExtraRemark10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationExtraRemark10)
            Me.columnOpeningDate = New Global.System.Data.DataColumn("OpeningDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpeningDate)
            Me.columnClosingDate = New Global.System.Data.DataColumn("ClosingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingDate)
            Me.columnBusinessHourMonFrom = New Global.System.Data.DataColumn("BusinessHourMonFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourMonFrom)
            Me.columnBusinessHourMonTo = New Global.System.Data.DataColumn("BusinessHourMonTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourMonTo)
            Me.columnBusinessHourTueFrom = New Global.System.Data.DataColumn("BusinessHourTueFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourTueFrom)
            Me.columnBusinessHourTueTo = New Global.System.Data.DataColumn("BusinessHourTueTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourTueTo)
            Me.columnBusinessHourWedFrom = New Global.System.Data.DataColumn("BusinessHourWedFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourWedFrom)
            Me.columnBusinessHourWedTo = New Global.System.Data.DataColumn("BusinessHourWedTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourWedTo)
            Me.columnBusinessHourThuFrom = New Global.System.Data.DataColumn("BusinessHourThuFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourThuFrom)
            Me.columnBusinessHourThuTo = New Global.System.Data.DataColumn("BusinessHourThuTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourThuTo)
            Me.columnBusinessHourFriFrom = New Global.System.Data.DataColumn("BusinessHourFriFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourFriFrom)
            Me.columnBusinessHourFriTo = New Global.System.Data.DataColumn("BusinessHourFriTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourFriTo)
            Me.columnBusinessHourSatFrom = New Global.System.Data.DataColumn("BusinessHourSatFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourSatFrom)
            Me.columnBusinessHourSatTo = New Global.System.Data.DataColumn("BusinessHourSatTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourSatTo)
            Me.columnBusinessHourSunFrom = New Global.System.Data.DataColumn("BusinessHourSunFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourSunFrom)
            Me.columnBusinessHourSunTo = New Global.System.Data.DataColumn("BusinessHourSunTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHourSunTo)
            Me.columnAcLocationZoneDesc = New Global.System.Data.DataColumn("AcLocationZoneDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationZoneDesc)
            Me.columnAcLocationRegionDesc = New Global.System.Data.DataColumn("AcLocationRegionDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationRegionDesc)
            Me.columnAcLocationAreaDesc = New Global.System.Data.DataColumn("AcLocationAreaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationAreaDesc)
            Me.columnAcLocationSizeDesc = New Global.System.Data.DataColumn("AcLocationSizeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationSizeDesc)
            Me.columnAcLocationLevelDesc = New Global.System.Data.DataColumn("AcLocationLevelDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationLevelDesc)
            Me.columnAcLocationStateDesc = New Global.System.Data.DataColumn("AcLocationStateDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationStateDesc)
            Me.columnAcLocationCountryDesc = New Global.System.Data.DataColumn("AcLocationCountryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationCountryDesc)
            Me.columnLocationDBCompanyName = New Global.System.Data.DataColumn("LocationDBCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationDBCompanyName)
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
            Me.columnEInvoiceIsEnableSelfServicePortal = New Global.System.Data.DataColumn("EInvoiceIsEnableSelfServicePortal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsEnableSelfServicePortal)
            Me.columnEInvoiceSelfServicePortalUrl = New Global.System.Data.DataColumn("EInvoiceSelfServicePortalUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSelfServicePortalUrl)
            Me.columnEInvoiceTELBEBEXTenantID = New Global.System.Data.DataColumn("EInvoiceTELBEBEXTenantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTELBEBEXTenantID)
            Me.columnEInvoiceTELBEBEXGalsaRoConfigurationID = New Global.System.Data.DataColumn("EInvoiceTELBEBEXGalsaRoConfigurationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTELBEBEXGalsaRoConfigurationID)
            Me.columnIsDownloadToPOS = New Global.System.Data.DataColumn("IsDownloadToPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDownloadToPOS)
            Me.columnEInvoiceTELBEBEXSubmitPlatformVersion = New Global.System.Data.DataColumn("EInvoiceTELBEBEXSubmitPlatformVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTELBEBEXSubmitPlatformVersion)
            Me.columnEInvoiceSEPQRPrivateKey = New Global.System.Data.DataColumn("EInvoiceSEPQRPrivateKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSEPQRPrivateKey)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcLocationID}, true))
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Unique = true
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnLatitude.AllowDBNull = false
            Me.columnLongitude.AllowDBNull = false
            Me.columnAcLocationZoneID.AllowDBNull = false
            Me.columnAcLocationZoneID.Caption = "Location Zone ID"
            Me.columnAcLocationZoneID.MaxLength = 40
            Me.columnAcLocationRegionID.AllowDBNull = false
            Me.columnAcLocationRegionID.Caption = "Location Region ID"
            Me.columnAcLocationRegionID.MaxLength = 40
            Me.columnAcLocationAreaID.AllowDBNull = false
            Me.columnAcLocationAreaID.Caption = "Location Area ID"
            Me.columnAcLocationAreaID.MaxLength = 40
            Me.columnAcLocationSizeID.AllowDBNull = false
            Me.columnAcLocationSizeID.Caption = "Location Size ID"
            Me.columnAcLocationSizeID.MaxLength = 40
            Me.columnAcLocationLevelID.AllowDBNull = false
            Me.columnAcLocationLevelID.Caption = "Location Level ID"
            Me.columnAcLocationLevelID.MaxLength = 40
            Me.columnAcLocationStateID.AllowDBNull = false
            Me.columnAcLocationStateID.Caption = "Location State ID"
            Me.columnAcLocationStateID.MaxLength = 40
            Me.columnAcLocationCountryID.AllowDBNull = false
            Me.columnAcLocationCountryID.Caption = "Location Country ID"
            Me.columnAcLocationCountryID.MaxLength = 40
            Me.columnAcLocationZoneDesc.AllowDBNull = false
            Me.columnAcLocationZoneDesc.Caption = "Description"
            Me.columnAcLocationZoneDesc.MaxLength = 100
            Me.columnAcLocationRegionDesc.AllowDBNull = false
            Me.columnAcLocationRegionDesc.Caption = "Description"
            Me.columnAcLocationRegionDesc.MaxLength = 100
            Me.columnAcLocationAreaDesc.AllowDBNull = false
            Me.columnAcLocationAreaDesc.Caption = "Description"
            Me.columnAcLocationAreaDesc.MaxLength = 100
            Me.columnAcLocationSizeDesc.AllowDBNull = false
            Me.columnAcLocationSizeDesc.Caption = "Description"
            Me.columnAcLocationSizeDesc.MaxLength = 100
            Me.columnAcLocationLevelDesc.AllowDBNull = false
            Me.columnAcLocationLevelDesc.Caption = "Description"
            Me.columnAcLocationLevelDesc.MaxLength = 100
            Me.columnAcLocationStateDesc.AllowDBNull = false
            Me.columnAcLocationStateDesc.Caption = "Description"
            Me.columnAcLocationStateDesc.MaxLength = 100
            Me.columnAcLocationCountryDesc.AllowDBNull = false
            Me.columnAcLocationCountryDesc.Caption = "Description"
            Me.columnAcLocationCountryDesc.MaxLength = 100
            Me.columnLocationDBCompanyName.Caption = "DB Company Name"
            Me.columnLocationDBCompanyName.MaxLength = 100
            Me.columnEInvoiceRegName.Caption = "Registration Name (E-Invoice)"
            Me.columnEInvoiceRegName.MaxLength = 300
            Me.columnEInvoiceRegTIN.Caption = "TIN (E-Invoice)"
            Me.columnEInvoiceRegTIN.MaxLength = 40
            Me.columnEInvoiceRegNumber.Caption = "Registration Number (E-Invoice)"
            Me.columnEInvoiceRegNumber.MaxLength = 40
            Me.columnEInvoiceIsMalaysian.AllowDBNull = false
            Me.columnEInvoiceIsMalaysian.Caption = "Is Malaysian (E-Invoice)"
            Me.columnEInvoiceIsMalaysian.MaxLength = 1
            Me.columnEInvoiceRegType.AllowDBNull = false
            Me.columnEInvoiceRegType.Caption = "Registration Number Type (E-Invoice)"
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
            Me.columnEInvoiceIsEnabledTINValidation.MaxLength = 1
            Me.columnEInvoiceIsEnabledAutoTINValidation.AllowDBNull = false
            Me.columnEInvoiceIsEnabledAutoTINValidation.Caption = "Is Enabled Auto TIN Validation (E-Invoice)"
            Me.columnEInvoiceIsEnabledAutoTINValidation.MaxLength = 1
            Me.columnEInvoiceIsTINValidateSuccess.AllowDBNull = false
            Me.columnEInvoiceIsTINValidateSuccess.Caption = "Is TIN Validate Success (E-Invoice)"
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
            Me.columnEInvoiceIsEnableSelfServicePortal.AllowDBNull = false
            Me.columnIsDownloadToPOS.AllowDBNull = false
            Me.columnEInvoiceTELBEBEXSubmitPlatformVersion.AllowDBNull = false
        End Sub
        
    End Class
    
End Class

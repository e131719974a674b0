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
        
    End Class
    
End Class

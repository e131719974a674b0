Option Strict Off
Option Explicit On

Partial Public Class ims20180AcCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCompanyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceSupplierMSICIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceSupplierMSICID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegBusinessActivityDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegBusinessActivityDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegContactNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegContactNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceAddressLine0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceAddressLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceAddressLine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressPostalZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceAddressPostalZone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceAddressCityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceAddressCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressStateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceAddressStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceAddressCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIsEnabledTINValidationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIsEnabledTINValidation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIsEnabledAutoTINValidationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIsEnabledAutoTINValidation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIsTINValidateSuccessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIsTINValidateSuccess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTINValidateDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceTINValidateDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTINValidateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceTINValidateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTINValidateRequestBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceTINValidateRequestBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTINValidateResponseBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceTINValidateResponseBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTINValidateResponseStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceTINValidateResponseStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTINValidateProcessLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceTINValidateProcessLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressStateDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceAddressStateDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceSupplierMSICDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceSupplierMSICDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCompanyRow
            Get
                Return CType(Me.Rows(index),AcCompanyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCompanyRow(ByVal row As AcCompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCompanyRow(ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal RegistrationNo As String, ByVal TaxGstRegistrationNo As String, ByVal AcCurrencyID As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Phone As String, ByVal Fax As String, ByVal Email As String, ByVal Website As String, ByVal Logo() As Byte, ByVal ReportHeader As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCurrencyDesc As String, ByVal MSICCode As String, ByVal TaxSVTRegistrationNo As String, ByVal TaxSLTRegistrationNo As String, ByVal EInvoiceRegName As String, ByVal EInvoiceRegTIN As String, ByVal EInvoiceRegNumber As String, ByVal EInvoiceIsMalaysian As String, ByVal EInvoiceRegType As String, ByVal EInvoiceRegNumber_NRIC As String, ByVal EInvoiceRegNumber_PASSPORT As String, ByVal EInvoiceRegNumber_BRN As String, ByVal EInvoiceRegNumber_ARMY As String, ByVal EInvoiceRegSSTNumber As String, ByVal EInvoiceRegTourismTaxRegNumber As String, ByVal EInvoiceRegEmail As String, ByVal AcEInvoiceSupplierMSICID As String, ByVal EInvoiceRegBusinessActivityDescription As String, ByVal EInvoiceRegContactNumber As String, ByVal EInvoiceAddressLine0 As String, ByVal EInvoiceAddressLine1 As String, ByVal EInvoiceAddressLine2 As String, ByVal EInvoiceAddressPostalZone As String, ByVal EInvoiceAddressCityName As String, ByVal AcEInvoiceAddressStateID As String, ByVal AcEInvoiceAddressCountryID As String, ByVal EInvoiceIsEnabledTINValidation As String, ByVal EInvoiceIsEnabledAutoTINValidation As String, ByVal EInvoiceIsTINValidateSuccess As String, ByVal EInvoiceTINValidateDateTime As Date, ByVal EInvoiceTINValidateBy As String, ByVal EInvoiceTINValidateRequestBody As String, ByVal EInvoiceTINValidateResponseBody As String, ByVal EInvoiceTINValidateResponseStatus As String, ByVal EInvoiceTINValidateProcessLog As String, ByVal AcEInvoiceAddressStateDesc As String, ByVal AcEInvoiceSupplierMSICDesc As String) As AcCompanyRow
            Dim rowAcCompanyRow As AcCompanyRow = CType(Me.NewRow,AcCompanyRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanyID, AcCompanyName, RegistrationNo, TaxGstRegistrationNo, AcCurrencyID, Address1, Address2, Address3, Address4, Phone, Fax, Email, Website, Logo, ReportHeader, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCurrencyDesc, MSICCode, TaxSVTRegistrationNo, TaxSLTRegistrationNo, EInvoiceRegName, EInvoiceRegTIN, EInvoiceRegNumber, EInvoiceIsMalaysian, EInvoiceRegType, EInvoiceRegNumber_NRIC, EInvoiceRegNumber_PASSPORT, EInvoiceRegNumber_BRN, EInvoiceRegNumber_ARMY, EInvoiceRegSSTNumber, EInvoiceRegTourismTaxRegNumber, EInvoiceRegEmail, AcEInvoiceSupplierMSICID, EInvoiceRegBusinessActivityDescription, EInvoiceRegContactNumber, EInvoiceAddressLine0, EInvoiceAddressLine1, EInvoiceAddressLine2, EInvoiceAddressPostalZone, EInvoiceAddressCityName, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID, EInvoiceIsEnabledTINValidation, EInvoiceIsEnabledAutoTINValidation, EInvoiceIsTINValidateSuccess, EInvoiceTINValidateDateTime, EInvoiceTINValidateBy, EInvoiceTINValidateRequestBody, EInvoiceTINValidateResponseBody, EInvoiceTINValidateResponseStatus, EInvoiceTINValidateProcessLog, AcEInvoiceAddressStateDesc, AcEInvoiceSupplierMSICDesc}
            rowAcCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCompanyRow)
            Return rowAcCompanyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCompanyID(ByVal AcCompanyID As String) As AcCompanyRow
            Return CType(Me.Rows.Find(New Object() {AcCompanyID}),AcCompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCompanyDataTable = CType(MyBase.Clone,AcCompanyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCompanyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnRegistrationNo = MyBase.Columns("RegistrationNo")
            Me.columnTaxGstRegistrationNo = MyBase.Columns("TaxGstRegistrationNo")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnAddress4 = MyBase.Columns("Address4")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnReportHeader = MyBase.Columns("ReportHeader")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCurrencyDesc = MyBase.Columns("AcCurrencyDesc")
            Me.columnMSICCode = MyBase.Columns("MSICCode")
            Me.columnTaxSVTRegistrationNo = MyBase.Columns("TaxSVTRegistrationNo")
            Me.columnTaxSLTRegistrationNo = MyBase.Columns("TaxSLTRegistrationNo")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnRegistrationNo = New Global.System.Data.DataColumn("RegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationNo)
            Me.columnTaxGstRegistrationNo = New Global.System.Data.DataColumn("TaxGstRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGstRegistrationNo)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress3)
            Me.columnAddress4 = New Global.System.Data.DataColumn("Address4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress4)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnReportHeader = New Global.System.Data.DataColumn("ReportHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportHeader)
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
            Me.columnAcCurrencyDesc = New Global.System.Data.DataColumn("AcCurrencyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyDesc)
            Me.columnMSICCode = New Global.System.Data.DataColumn("MSICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSICCode)
            Me.columnTaxSVTRegistrationNo = New Global.System.Data.DataColumn("TaxSVTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSVTRegistrationNo)
            Me.columnTaxSLTRegistrationNo = New Global.System.Data.DataColumn("TaxSLTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSLTRegistrationNo)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcCompanyID}, true))
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Unique = true
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnRegistrationNo.Caption = "Business Registration No (BRN)"
            Me.columnRegistrationNo.MaxLength = 40
            Me.columnTaxGstRegistrationNo.Caption = "Gst Registration Number"
            Me.columnTaxGstRegistrationNo.MaxLength = 40
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnEmail.MaxLength = 1024
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            Me.columnAcCurrencyDesc.AllowDBNull = false
            Me.columnAcCurrencyDesc.Caption = "Currency Description"
            Me.columnAcCurrencyDesc.MaxLength = 100
            Me.columnMSICCode.Caption = "MSIC Code"
            Me.columnMSICCode.MaxLength = 20
            Me.columnTaxSVTRegistrationNo.Caption = "Service Tax Registration Number"
            Me.columnTaxSVTRegistrationNo.MaxLength = 40
            Me.columnTaxSLTRegistrationNo.Caption = "Sales Tax Registration Number"
            Me.columnTaxSLTRegistrationNo.MaxLength = 40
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCompanyRow() As AcCompanyRow
            Return CType(Me.NewRow,AcCompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCompanyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCompanyRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCompanyRowChanged(Me, New AcCompanyRowChangeEvent(CType(e.Row,AcCompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCompanyRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCompanyRowChanging(Me, New AcCompanyRowChangeEvent(CType(e.Row,AcCompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCompanyRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCompanyRowDeleted(Me, New AcCompanyRowChangeEvent(CType(e.Row,AcCompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCompanyRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCompanyRowDeleting(Me, New AcCompanyRowChangeEvent(CType(e.Row,AcCompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCompanyRow(ByVal row As AcCompanyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20180AcCompanyDM = New ims20180AcCompanyDM()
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
            attribute2.FixedValue = "AcCompanyDataTable"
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
    
End Class

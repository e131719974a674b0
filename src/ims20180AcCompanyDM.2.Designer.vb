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
        
    End Class
    
End Class

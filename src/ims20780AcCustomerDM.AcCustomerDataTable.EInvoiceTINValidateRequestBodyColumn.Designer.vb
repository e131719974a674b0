Option Strict Off
Option Explicit On

Partial Public Class ims20780AcCustomerDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCustomerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCustomerRow)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIsNotApplicableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIsNotApplicable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSMechanicIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSMechanicID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSVehicleModelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSVehicleModelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChassisNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChassisNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EngineNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MileageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMileage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NextServiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextServiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistrationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoadExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoadExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrivingExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrivingExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSVehicleModelDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSVehicleModelDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSMechanicNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSMechanicName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoicePeppolReceiverIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoicePeppolReceiverID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBuildingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBuilding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIsForceIndividualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIsForceIndividual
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCustomerRow
            Get
                Return CType(Me.Rows(index),AcCustomerRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCustomerRow(ByVal row As AcCustomerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCustomerRow( _
                    ByVal AcCustomerID As String,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal AcTermID As String,  _
                    ByVal AcAreaID As String,  _
                    ByVal AcCusGroupID As String,  _
                    ByVal AcCusUDGroupID As String,  _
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
                    ByVal IsActive As String,  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCustomerNickName As String,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal IsMember As String,  _
                    ByVal Gender As String,  _
                    ByVal MemberNo As String,  _
                    ByVal MobileNo As String,  _
                    ByVal IdentityNo As String,  _
                    ByVal MemberJoinDate As Date,  _
                    ByVal MemberExpireDate As Date,  _
                    ByVal MemberMarriageDate As Date,  _
                    ByVal AcMemberEthnicID As String,  _
                    ByVal AcMemberIncomeID As String,  _
                    ByVal AcMemberOccupationID As String,  _
                    ByVal MemberPointBalance As Decimal,  _
                    ByVal MemberPointAccumulated As Decimal,  _
                    ByVal PriceCode As String,  _
                    ByVal AcSalesmanID As String,  _
                    ByVal IsAllowPrintStatement As String,  _
                    ByVal IsAllowExceedCreditTerm As String,  _
                    ByVal IsAllowExceedCreditLimit As String,  _
                    ByVal LocalCreditLimit As Decimal,  _
                    ByVal LocalBalanceAmount As Decimal,  _
                    ByVal AcCusGroupDesc As String,  _
                    ByVal AcCusUDGroupDesc As String,  _
                    ByVal AcAreaDesc As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcMemberEthnicDesc As String,  _
                    ByVal AcMemberIncomeDesc As String,  _
                    ByVal AcMemberOccupationDesc As String,  _
                    ByVal AcSalesmanName As String,  _
                    ByVal AcCurrencyDesc As String,  _
                    ByVal IsGSTRegister As String,  _
                    ByVal GSTRegisterNumber As String,  _
                    ByVal BusinessRegisterNumber As String,  _
                    ByVal AcTaxID As String,  _
                    ByVal IsAllowCreditSalesForPOS As String,  _
                    ByVal MemberNotes As String,  _
                    ByVal AcINCardPackageID As String,  _
                    ByVal AcINCardPackageDesc As String,  _
                    ByVal AcCustomerIDParentID As String,  _
                    ByVal AcCustomerIDParentName As String,  _
                    ByVal TaxSLTRegistrationNo As String,  _
                    ByVal TaxSVTRegistrationNo As String,  _
                    ByVal AcTaxIDSST As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal AcEmailGroupCusStatementMID As String,  _
                    ByVal AcEmailGroupCusStatementMDesc As String,  _
                    ByVal AcStockPriceBookMID As String,  _
                    ByVal AcStockPriceBookMDesc As String,  _
                    ByVal WhatsAppID As String,  _
                    ByVal IsOptInEReceipt As String,  _
                    ByVal IsOptInPOSEReceiptByEmail As String,  _
                    ByVal IsOptInPOSEReceiptByWhatsApp As String,  _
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
                    ByVal EInvoiceIsNotApplicable As String,  _
                    ByVal CustomerDiscountType As String,  _
                    ByVal AcWSMechanicID As String,  _
                    ByVal AcWSVehicleModelID As String,  _
                    ByVal ChassisNo As String,  _
                    ByVal EngineNo As String,  _
                    ByVal Mileage As Integer,  _
                    ByVal NextServiceDate As Date,  _
                    ByVal RegistrationDate As Date,  _
                    ByVal RoadExpiry As Date,  _
                    ByVal DrivingExpiry As Date,  _
                    ByVal AcWSVehicleModelDesc As String,  _
                    ByVal AcWSMechanicName As String,  _
                    ByVal EInvoicePeppolReceiverID As String,  _
                    ByVal AcBuilding As String,  _
                    ByVal EInvoiceIsForceIndividual As String) As AcCustomerRow
            Dim rowAcCustomerRow As AcCustomerRow = CType(Me.NewRow,AcCustomerRow)
            Dim columnValuesArray() As Object = New Object() {AcCustomerID, AcCustomerName, AcCurrencyID, AcTermID, AcAreaID, AcCusGroupID, AcCusUDGroupID, BillingAddress1, BillingAddress2, BillingAddress3, BillingAddress4, BillingTel1, BillingTel2, BillingFax1, BillingFax2, BillingPostalCode, BillingContact1, BillingContact2, BillingEmail, BillingHomePage, IsActive, Notes, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCustomerNickName, DateOfBirth, IsMember, Gender, MemberNo, MobileNo, IdentityNo, MemberJoinDate, MemberExpireDate, MemberMarriageDate, AcMemberEthnicID, AcMemberIncomeID, AcMemberOccupationID, MemberPointBalance, MemberPointAccumulated, PriceCode, AcSalesmanID, IsAllowPrintStatement, IsAllowExceedCreditTerm, IsAllowExceedCreditLimit, LocalCreditLimit, LocalBalanceAmount, AcCusGroupDesc, AcCusUDGroupDesc, AcAreaDesc, AcTermDesc, AcMemberEthnicDesc, AcMemberIncomeDesc, AcMemberOccupationDesc, AcSalesmanName, AcCurrencyDesc, IsGSTRegister, GSTRegisterNumber, BusinessRegisterNumber, AcTaxID, IsAllowCreditSalesForPOS, MemberNotes, AcINCardPackageID, AcINCardPackageDesc, AcCustomerIDParentID, AcCustomerIDParentName, TaxSLTRegistrationNo, TaxSVTRegistrationNo, AcTaxIDSST, SSTExemptionCertNumber, AcEmailGroupCusStatementMID, AcEmailGroupCusStatementMDesc, AcStockPriceBookMID, AcStockPriceBookMDesc, WhatsAppID, IsOptInEReceipt, IsOptInPOSEReceiptByEmail, IsOptInPOSEReceiptByWhatsApp, EInvoiceRegName, EInvoiceRegTIN, EInvoiceRegNumber, EInvoiceIsMalaysian, EInvoiceRegType, EInvoiceRegNumber_NRIC, EInvoiceRegNumber_PASSPORT, EInvoiceRegNumber_BRN, EInvoiceRegNumber_ARMY, EInvoiceRegSSTNumber, EInvoiceRegTourismTaxRegNumber, EInvoiceRegEmail, AcEInvoiceSupplierMSICID, EInvoiceRegBusinessActivityDescription, EInvoiceRegContactNumber, EInvoiceAddressLine0, EInvoiceAddressLine1, EInvoiceAddressLine2, EInvoiceAddressPostalZone, EInvoiceAddressCityName, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID, EInvoiceIsEnabledTINValidation, EInvoiceIsEnabledAutoTINValidation, EInvoiceIsTINValidateSuccess, EInvoiceTINValidateDateTime, EInvoiceTINValidateBy, EInvoiceTINValidateRequestBody, EInvoiceTINValidateResponseBody, EInvoiceTINValidateResponseStatus, EInvoiceTINValidateProcessLog, AcEInvoiceAddressStateDesc, AcEInvoiceSupplierMSICDesc, EInvoiceIsNotApplicable, CustomerDiscountType, AcWSMechanicID, AcWSVehicleModelID, ChassisNo, EngineNo, Mileage, NextServiceDate, RegistrationDate, RoadExpiry, DrivingExpiry, AcWSVehicleModelDesc, AcWSMechanicName, EInvoicePeppolReceiverID, AcBuilding, EInvoiceIsForceIndividual}
            rowAcCustomerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCustomerRow)
            Return rowAcCustomerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCustomerID(ByVal AcCustomerID As String) As AcCustomerRow
            Return CType(Me.Rows.Find(New Object() {AcCustomerID}),AcCustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCustomerDataTable = CType(MyBase.Clone,AcCustomerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCustomerDataTable()
        End Function
        
    End Class
    
End Class

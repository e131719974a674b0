Partial Public Class ims25690AcPeppolStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPeppolStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPeppolStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxpayerOnboardResponseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxpayerOnboardResponseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSPPublicKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSPPublicKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceIsMalaysianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceIsMalaysian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumber_NRICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber_NRIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumber_PASSPORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber_PASSPORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumber_BRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber_BRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegNumber_ARMYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegNumber_ARMY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegSSTNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegSSTNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceRegTourismTaxRegNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegTourismTaxRegNumber
            End Get
        End Property
        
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
        Public ReadOnly Property EInvoiceRegEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceRegEmail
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
        Public ReadOnly Property GetIncomingInvoiceCallbackEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetIncomingInvoiceCallbackEndpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseSequenceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseSequenceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseParamsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseParams
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsRequestDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsRequestDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsRequestByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsRequestBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsRequestBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsRequestBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTaxpayerDetailsResponseBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTaxpayerDetailsResponseBody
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPeppolStoreRow
            Get
                Return CType(Me.Rows(index),AcPeppolStoreRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPeppolStoreRow(ByVal row As AcPeppolStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPeppolStoreRow( _
                    ByVal AcPeppolStoreID As String,  _
                    ByVal AcPeppolStoreDesc As String,  _
                    ByVal CompanyName As String,  _
                    ByVal CompanyContactPerson As String,  _
                    ByVal PeppolId As String,  _
                    ByVal PeppolSourceSystem As String,  _
                    ByVal IsStaging As Boolean,  _
                    ByVal PeppolAPIServerBaseUrl As String,  _
                    ByVal ParticipantOnboardEndpoint As String,  _
                    ByVal UpdateParticipantEndpoint As String,  _
                    ByVal InvoiceSubmissionEndpoint As String,  _
                    ByVal InvoiceRequeryEndpoint As String,  _
                    ByVal IncomingInvoiceRequeryEndpoint As String,  _
                    ByVal RetrievePeppolIDEndpoint As String,  _
                    ByVal PeppolAPIClientID As String,  _
                    ByVal PeppolAPIClientSecret As String,  _
                    ByVal PeppolAPIVersion As String,  _
                    ByVal PRSPPrivateKey As String,  _
                    ByVal FinexusPublicKey As String,  _
                    ByVal TaxpayerOnboardRequestDate As Date,  _
                    ByVal TaxpayerOnboardRequestBy As String,  _
                    ByVal TaxpayerOnboardRequestBody As String,  _
                    ByVal TaxpayerOnboardResponseDate As Date,  _
                    ByVal TaxpayerOnboardResponseBy As String,  _
                    ByVal TaxpayerOnboardResponseBody As String,  _
                    ByVal IsActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal PeppolTenantId As System.Guid,  _
                    ByVal TaxpayerOnboardResponseSequenceNo As String,  _
                    ByVal TaxpayerOnboardResponseDesc As String,  _
                    ByVal TaxpayerOnboardResponseParams As String,  _
                    ByVal TaxpayerOnboardResponseCode As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal PRSPPublicKey As String,  _
                    ByVal EInvoiceRegName As String,  _
                    ByVal EInvoiceRegTIN As String,  _
                    ByVal EInvoiceIsMalaysian As String,  _
                    ByVal EInvoiceRegType As String,  _
                    ByVal EInvoiceRegNumber As String,  _
                    ByVal EInvoiceRegNumber_NRIC As String,  _
                    ByVal EInvoiceRegNumber_PASSPORT As String,  _
                    ByVal EInvoiceRegNumber_BRN As String,  _
                    ByVal EInvoiceRegNumber_ARMY As String,  _
                    ByVal EInvoiceRegSSTNumber As String,  _
                    ByVal EInvoiceRegTourismTaxRegNumber As String,  _
                    ByVal AcEInvoiceSupplierMSICID As String,  _
                    ByVal EInvoiceRegBusinessActivityDescription As String,  _
                    ByVal EInvoiceRegEmail As String,  _
                    ByVal EInvoiceRegContactNumber As String,  _
                    ByVal EInvoiceAddressLine0 As String,  _
                    ByVal EInvoiceAddressLine1 As String,  _
                    ByVal EInvoiceAddressLine2 As String,  _
                    ByVal EInvoiceAddressPostalZone As String,  _
                    ByVal EInvoiceAddressCityName As String,  _
                    ByVal AcEInvoiceAddressStateID As String,  _
                    ByVal AcEInvoiceAddressCountryID As String,  _
                    ByVal GetIncomingInvoiceCallbackEndpoint As String,  _
                    ByVal UpdateTaxpayerDetailsResponseSequenceNo As String,  _
                    ByVal UpdateTaxpayerDetailsResponseDesc As String,  _
                    ByVal UpdateTaxpayerDetailsResponseParams As String,  _
                    ByVal UpdateTaxpayerDetailsResponseCode As String,  _
                    ByVal UpdateTaxpayerDetailsRequestDate As Date,  _
                    ByVal UpdateTaxpayerDetailsRequestBy As String,  _
                    ByVal UpdateTaxpayerDetailsRequestBody As String,  _
                    ByVal UpdateTaxpayerDetailsResponseDate As Date,  _
                    ByVal UpdateTaxpayerDetailsResponseBy As String,  _
                    ByVal UpdateTaxpayerDetailsResponseBody As String) As AcPeppolStoreRow
            Dim rowAcPeppolStoreRow As AcPeppolStoreRow = CType(Me.NewRow,AcPeppolStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcPeppolStoreID, AcPeppolStoreDesc, CompanyName, CompanyContactPerson, PeppolId, PeppolSourceSystem, IsStaging, PeppolAPIServerBaseUrl, ParticipantOnboardEndpoint, UpdateParticipantEndpoint, InvoiceSubmissionEndpoint, InvoiceRequeryEndpoint, IncomingInvoiceRequeryEndpoint, RetrievePeppolIDEndpoint, PeppolAPIClientID, PeppolAPIClientSecret, PeppolAPIVersion, PRSPPrivateKey, FinexusPublicKey, TaxpayerOnboardRequestDate, TaxpayerOnboardRequestBy, TaxpayerOnboardRequestBody, TaxpayerOnboardResponseDate, TaxpayerOnboardResponseBy, TaxpayerOnboardResponseBody, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, PeppolTenantId, TaxpayerOnboardResponseSequenceNo, TaxpayerOnboardResponseDesc, TaxpayerOnboardResponseParams, TaxpayerOnboardResponseCode, AcCompanyID, PRSPPublicKey, EInvoiceRegName, EInvoiceRegTIN, EInvoiceIsMalaysian, EInvoiceRegType, EInvoiceRegNumber, EInvoiceRegNumber_NRIC, EInvoiceRegNumber_PASSPORT, EInvoiceRegNumber_BRN, EInvoiceRegNumber_ARMY, EInvoiceRegSSTNumber, EInvoiceRegTourismTaxRegNumber, AcEInvoiceSupplierMSICID, EInvoiceRegBusinessActivityDescription, EInvoiceRegEmail, EInvoiceRegContactNumber, EInvoiceAddressLine0, EInvoiceAddressLine1, EInvoiceAddressLine2, EInvoiceAddressPostalZone, EInvoiceAddressCityName, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID, GetIncomingInvoiceCallbackEndpoint, UpdateTaxpayerDetailsResponseSequenceNo, UpdateTaxpayerDetailsResponseDesc, UpdateTaxpayerDetailsResponseParams, UpdateTaxpayerDetailsResponseCode, UpdateTaxpayerDetailsRequestDate, UpdateTaxpayerDetailsRequestBy, UpdateTaxpayerDetailsRequestBody, UpdateTaxpayerDetailsResponseDate, UpdateTaxpayerDetailsResponseBy, UpdateTaxpayerDetailsResponseBody}
            rowAcPeppolStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPeppolStoreRow)
            Return rowAcPeppolStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPeppolStoreDataTable = CType(MyBase.Clone,AcPeppolStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPeppolStoreDataTable()
        End Function
        
    End Class
    
End Class

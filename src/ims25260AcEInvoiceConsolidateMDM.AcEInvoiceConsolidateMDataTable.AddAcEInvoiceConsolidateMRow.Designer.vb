Partial Public Class ims25260AcEInvoiceConsolidateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceConsolidateMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceConsolidateMRow( _
                    ByVal AcEInvoiceConsolidateMID As String,  _
                    ByVal YearMonthID As Integer,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentSource As String,  _
                    ByVal DocumentType As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal ConsolidateDate As Date,  _
                    ByVal ConsolidateDateTime As Date,  _
                    ByVal ConsolidateDocumentTypeShort As String,  _
                    ByVal ConsolidateBatchNo As Integer,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsEnableEInvoiceMYS As String,  _
                    ByVal AcEInvoiceDocumentFlowID As String,  _
                    ByVal AcEInvoiceDocumentStatusID As String,  _
                    ByVal AcEInvoiceDocumentOverallStatusID As String,  _
                    ByVal ConsolidatedEInvoiceEligibleSubmitDateFrom As Date,  _
                    ByVal ConsolidatedEInvoiceEligibleSubmitDateTo As Date,  _
                    ByVal ConsolidatedEInvoiceScheduledSubmitDate As Date,  _
                    ByVal EInvoiceEligibleSubmitDateFrom As Date,  _
                    ByVal EInvoiceEligibleSubmitDateTo As Date,  _
                    ByVal EInvoiceEligibleScheduledSubmitDate As Date,  _
                    ByVal EInvoiceEligibleRequestRejectDateFrom As Date,  _
                    ByVal EInvoiceEligibleRequestRejectDateTo As Date,  _
                    ByVal EInvoiceEligibleCancelDateFrom As Date,  _
                    ByVal EInvoiceEligibleCancelDateTo As Date,  _
                    ByVal IsConsolidatedEInvoice As String,  _
                    ByVal EInvoiceDocumentNumber_Consolidated As String,  _
                    ByVal EInvoiceRegName_Supplier As String,  _
                    ByVal EInvoiceRegName_Buyer As String,  _
                    ByVal EInvoiceRegTIN_Supplier As String,  _
                    ByVal EInvoiceRegNumber_Supplier As String,  _
                    ByVal EInvoiceSupplierRegType As String,  _
                    ByVal EInvoiceRegSSTNumber_Supplier As String,  _
                    ByVal EInvoiceRegTourismTaxRegNumber_Supplier As String,  _
                    ByVal EInvoiceRegEmail_Supplier As String,  _
                    ByVal AcEInvoiceSupplierMSICID_Supplier As String,  _
                    ByVal EInvoiceRegBusinessActivityDescription_Supplier As String,  _
                    ByVal EInvoiceRegTIN_Buyer As String,  _
                    ByVal EInvoiceRegNumber_Buyer As String,  _
                    ByVal EInvoiceBuyerRegType As String,  _
                    ByVal EInvoiceRegSSTNumber_Buyer As String,  _
                    ByVal EInvoiceRegEmail_Buyer As String,  _
                    ByVal EInvoiceAddressLine0_Supplier As String,  _
                    ByVal EInvoiceAddressLine1_Supplier As String,  _
                    ByVal EInvoiceAddressLine2_Supplier As String,  _
                    ByVal EInvoiceAddressPostalZone_Supplier As String,  _
                    ByVal EInvoiceAddressCityName_Supplier As String,  _
                    ByVal AcEInvoiceAddressStateID_Supplier As String,  _
                    ByVal AcEInvoiceAddressCountryID_Supplier As String,  _
                    ByVal EInvoiceAddressLine0_Buyer As String,  _
                    ByVal EInvoiceAddressLine1_Buyer As String,  _
                    ByVal EInvoiceAddressLine2_Buyer As String,  _
                    ByVal EInvoiceAddressPostalZone_Buyer As String,  _
                    ByVal EInvoiceAddressCityName_Buyer As String,  _
                    ByVal AcEInvoiceAddressStateID_Buyer As String,  _
                    ByVal AcEInvoiceAddressCountryID_Buyer As String,  _
                    ByVal EInvoiceRegContactNumber_Supplier As String,  _
                    ByVal EInvoiceRegContactNumber_Buyer As String,  _
                    ByVal EInvoiceVersion As String,  _
                    ByVal AcEInvoiceDocumentTypeID As String,  _
                    ByVal EInvoiceDocumentNumber As String,  _
                    ByVal EInvoiceValidationUUID_Original As String,  _
                    ByVal EInvoiceCancelReason As String,  _
                    ByVal EInvoiceDate As Date,  _
                    ByVal EInvoiceDateTime As Date,  _
                    ByVal EInvoiceIssuerDigitalSignature As String,  _
                    ByVal AcEInvoiceCurrencyID As String,  _
                    ByVal EInvoiceCurrencyRate As Decimal,  _
                    ByVal AcEInvoiceBillingFrequencyID As String,  _
                    ByVal EInvoiceBillingPeriodStartDate As Date,  _
                    ByVal EInvoiceBillingPeriodEndDate As Date,  _
                    ByVal AcEInvoiceItemTaxTypeID_Document As String,  _
                    ByVal EInvoiceDocumentTaxAmountPerTaxType As Decimal,  _
                    ByVal EInvoiceDocumentTotalTaxableAmountPerTaxType As Decimal,  _
                    ByVal EInvoiceDocumentTaxExemptionDetails As String,  _
                    ByVal EInvoiceDocumentAmountExemptedFromTax As Decimal,  _
                    ByVal EInvoiceTotalExcludingTax As Decimal,  _
                    ByVal EInvoiceTotalIncludingTax As Decimal,  _
                    ByVal EInvoiceTotalNetAmount As Decimal,  _
                    ByVal EInvoiceTotalDiscountValue As Decimal,  _
                    ByVal EInvoiceTotalFeeChargeAmount As Decimal,  _
                    ByVal EInvoiceTotalTaxAmount As Decimal,  _
                    ByVal EInvoiceTotalPayableAmount As Decimal,  _
                    ByVal EInvoiceRoundingAmount As Decimal,  _
                    ByVal AcEInvoicePaymentModeID As String,  _
                    ByVal EInvoiceSupplierBankAccountNumber As String,  _
                    ByVal EInvoicePaymentTerms As String,  _
                    ByVal EInvoicePrePaymentAmount As Decimal,  _
                    ByVal EInvoicePrePaymentDate As Date,  _
                    ByVal EInvoicePrePaymentDateTime As Date,  _
                    ByVal EInvoicePrePaymentReferenceNumber As String,  _
                    ByVal EInvoiceBillReferenceNumber As String,  _
                    ByVal EInvoiceIsShippingRecipientApplicable As String,  _
                    ByVal EInvoiceIsBillingSameAsShipping As String,  _
                    ByVal EInvoiceShippingRecipientName As String,  _
                    ByVal EInvoiceShippingRecipientAddressLine0 As String,  _
                    ByVal EInvoiceShippingRecipientAddressLine1 As String,  _
                    ByVal EInvoiceShippingRecipientAddressLine2 As String,  _
                    ByVal EInvoiceShippingRecipientAddressPostalZone As String,  _
                    ByVal EInvoiceShippingRecipientAddressCityName As String,  _
                    ByVal AcEInvoiceAddressStateID_ShippingRecipient As String,  _
                    ByVal AcEInvoiceAddressCountryID_ShippingRecipient As String,  _
                    ByVal EInvoiceShippingRecipientTIN As String,  _
                    ByVal EInvoiceShippingRecipientRegNumber As String,  _
                    ByVal EInvoiceShippingRecipientRegType As String,  _
                    ByVal EInvoiceCustomsFormReferenceNumber As String,  _
                    ByVal EInvoiceIncoterms As String,  _
                    ByVal EInvoiceFreeTradeAgreement As String,  _
                    ByVal EInvoiceAuthorisationNumberForCertifiedExporter As String,  _
                    ByVal EInvoiceCustomsFormNo2ReferenceNumber As String,  _
                    ByVal EInvoiceAdditionalDiscountAmount As Decimal,  _
                    ByVal EInvoiceAdditionalFeeAmount As Decimal,  _
                    ByVal EInvoiceOtherChargesIsEnabled As String,  _
                    ByVal EInvoiceOtherChargesAmount As Decimal,  _
                    ByVal EInvoiceOtherChargesReason As String,  _
                    ByVal EInvoiceSubmissionUUID As String,  _
                    ByVal EInvoiceValidationUUID As String,  _
                    ByVal EInvoiceValidationDateTime As Date,  _
                    ByVal EInvoiceValidationDate As Date,  _
                    ByVal EInvoiceValidationLink As String,  _
                    ByVal EInvoiceProcessStamp As Integer,  _
                    ByVal EInvoiceProcessName As String,  _
                    ByVal EInvoiceProcessBy As String,  _
                    ByVal EInvoiceProcessStartDate As Date,  _
                    ByVal EInvoiceProcessEndDate As Date,  _
                    ByVal EInvoiceProcessLog As String,  _
                    ByVal EInvoiceTELBEBEXSelfServiceUrl As String,  _
                    ByVal AcEInvoiceDocumentOverallFlowID As String,  _
                    ByVal AcEInvoiceAddressStateDesc_Supplier As String,  _
                    ByVal AcEInvoiceAddressStateDesc_Buyer As String,  _
                    ByVal AcEInvoiceAddressStateDesc_ShippingRecipient As String,  _
                    ByVal AcEInvoiceDocumentTypeDesc As String,  _
                    ByVal AcEInvoicePaymentModeDesc As String,  _
                    ByVal AcEInvoiceItemTaxTypeDesc_Document As String,  _
                    ByVal EInvoiceMatchType As String,  _
                    ByVal EInvoiceMatchDocumentNo As String,  _
                    ByVal EInvoiceMatchReferenceNumber As String,  _
                    ByVal AcLocationDesc As String) As AcEInvoiceConsolidateMRow
            Dim rowAcEInvoiceConsolidateMRow As AcEInvoiceConsolidateMRow = CType(Me.NewRow,AcEInvoiceConsolidateMRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceConsolidateMID, YearMonthID, AcCompanyID, AcLocationID, DocumentSource, DocumentType, DocumentDate, ConsolidateDate, ConsolidateDateTime, ConsolidateDocumentTypeShort, ConsolidateBatchNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsEnableEInvoiceMYS, AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID, AcEInvoiceDocumentOverallStatusID, ConsolidatedEInvoiceEligibleSubmitDateFrom, ConsolidatedEInvoiceEligibleSubmitDateTo, ConsolidatedEInvoiceScheduledSubmitDate, EInvoiceEligibleSubmitDateFrom, EInvoiceEligibleSubmitDateTo, EInvoiceEligibleScheduledSubmitDate, EInvoiceEligibleRequestRejectDateFrom, EInvoiceEligibleRequestRejectDateTo, EInvoiceEligibleCancelDateFrom, EInvoiceEligibleCancelDateTo, IsConsolidatedEInvoice, EInvoiceDocumentNumber_Consolidated, EInvoiceRegName_Supplier, EInvoiceRegName_Buyer, EInvoiceRegTIN_Supplier, EInvoiceRegNumber_Supplier, EInvoiceSupplierRegType, EInvoiceRegSSTNumber_Supplier, EInvoiceRegTourismTaxRegNumber_Supplier, EInvoiceRegEmail_Supplier, AcEInvoiceSupplierMSICID_Supplier, EInvoiceRegBusinessActivityDescription_Supplier, EInvoiceRegTIN_Buyer, EInvoiceRegNumber_Buyer, EInvoiceBuyerRegType, EInvoiceRegSSTNumber_Buyer, EInvoiceRegEmail_Buyer, EInvoiceAddressLine0_Supplier, EInvoiceAddressLine1_Supplier, EInvoiceAddressLine2_Supplier, EInvoiceAddressPostalZone_Supplier, EInvoiceAddressCityName_Supplier, AcEInvoiceAddressStateID_Supplier, AcEInvoiceAddressCountryID_Supplier, EInvoiceAddressLine0_Buyer, EInvoiceAddressLine1_Buyer, EInvoiceAddressLine2_Buyer, EInvoiceAddressPostalZone_Buyer, EInvoiceAddressCityName_Buyer, AcEInvoiceAddressStateID_Buyer, AcEInvoiceAddressCountryID_Buyer, EInvoiceRegContactNumber_Supplier, EInvoiceRegContactNumber_Buyer, EInvoiceVersion, AcEInvoiceDocumentTypeID, EInvoiceDocumentNumber, EInvoiceValidationUUID_Original, EInvoiceCancelReason, EInvoiceDate, EInvoiceDateTime, EInvoiceIssuerDigitalSignature, AcEInvoiceCurrencyID, EInvoiceCurrencyRate, AcEInvoiceBillingFrequencyID, EInvoiceBillingPeriodStartDate, EInvoiceBillingPeriodEndDate, AcEInvoiceItemTaxTypeID_Document, EInvoiceDocumentTaxAmountPerTaxType, EInvoiceDocumentTotalTaxableAmountPerTaxType, EInvoiceDocumentTaxExemptionDetails, EInvoiceDocumentAmountExemptedFromTax, EInvoiceTotalExcludingTax, EInvoiceTotalIncludingTax, EInvoiceTotalNetAmount, EInvoiceTotalDiscountValue, EInvoiceTotalFeeChargeAmount, EInvoiceTotalTaxAmount, EInvoiceTotalPayableAmount, EInvoiceRoundingAmount, AcEInvoicePaymentModeID, EInvoiceSupplierBankAccountNumber, EInvoicePaymentTerms, EInvoicePrePaymentAmount, EInvoicePrePaymentDate, EInvoicePrePaymentDateTime, EInvoicePrePaymentReferenceNumber, EInvoiceBillReferenceNumber, EInvoiceIsShippingRecipientApplicable, EInvoiceIsBillingSameAsShipping, EInvoiceShippingRecipientName, EInvoiceShippingRecipientAddressLine0, EInvoiceShippingRecipientAddressLine1, EInvoiceShippingRecipientAddressLine2, EInvoiceShippingRecipientAddressPostalZone, EInvoiceShippingRecipientAddressCityName, AcEInvoiceAddressStateID_ShippingRecipient, AcEInvoiceAddressCountryID_ShippingRecipient, EInvoiceShippingRecipientTIN, EInvoiceShippingRecipientRegNumber, EInvoiceShippingRecipientRegType, EInvoiceCustomsFormReferenceNumber, EInvoiceIncoterms, EInvoiceFreeTradeAgreement, EInvoiceAuthorisationNumberForCertifiedExporter, EInvoiceCustomsFormNo2ReferenceNumber, EInvoiceAdditionalDiscountAmount, EInvoiceAdditionalFeeAmount, EInvoiceOtherChargesIsEnabled, EInvoiceOtherChargesAmount, EInvoiceOtherChargesReason, EInvoiceSubmissionUUID, EInvoiceValidationUUID, EInvoiceValidationDateTime, EInvoiceValidationDate, EInvoiceValidationLink, EInvoiceProcessStamp, EInvoiceProcessName, EInvoiceProcessBy, EInvoiceProcessStartDate, EInvoiceProcessEndDate, EInvoiceProcessLog, EInvoiceTELBEBEXSelfServiceUrl, AcEInvoiceDocumentOverallFlowID, AcEInvoiceAddressStateDesc_Supplier, AcEInvoiceAddressStateDesc_Buyer, AcEInvoiceAddressStateDesc_ShippingRecipient, AcEInvoiceDocumentTypeDesc, AcEInvoicePaymentModeDesc, AcEInvoiceItemTaxTypeDesc_Document, EInvoiceMatchType, EInvoiceMatchDocumentNo, EInvoiceMatchReferenceNumber, AcLocationDesc}
            rowAcEInvoiceConsolidateMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcEInvoiceConsolidateMRow)
            Return rowAcEInvoiceConsolidateMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceConsolidateMID(ByVal AcEInvoiceConsolidateMID As String) As AcEInvoiceConsolidateMRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceConsolidateMID}),AcEInvoiceConsolidateMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceConsolidateMDataTable = CType(MyBase.Clone,AcEInvoiceConsolidateMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceConsolidateMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceConsolidateMID = MyBase.Columns("AcEInvoiceConsolidateMID")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentSource = MyBase.Columns("DocumentSource")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnConsolidateDate = MyBase.Columns("ConsolidateDate")
            Me.columnConsolidateDateTime = MyBase.Columns("ConsolidateDateTime")
            Me.columnConsolidateDocumentTypeShort = MyBase.Columns("ConsolidateDocumentTypeShort")
            Me.columnConsolidateBatchNo = MyBase.Columns("ConsolidateBatchNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsEnableEInvoiceMYS = MyBase.Columns("IsEnableEInvoiceMYS")
            Me.columnAcEInvoiceDocumentFlowID = MyBase.Columns("AcEInvoiceDocumentFlowID")
            Me.columnAcEInvoiceDocumentStatusID = MyBase.Columns("AcEInvoiceDocumentStatusID")
            Me.columnAcEInvoiceDocumentOverallStatusID = MyBase.Columns("AcEInvoiceDocumentOverallStatusID")
            Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom = MyBase.Columns("ConsolidatedEInvoiceEligibleSubmitDateFrom")
            Me.columnConsolidatedEInvoiceEligibleSubmitDateTo = MyBase.Columns("ConsolidatedEInvoiceEligibleSubmitDateTo")
            Me.columnConsolidatedEInvoiceScheduledSubmitDate = MyBase.Columns("ConsolidatedEInvoiceScheduledSubmitDate")
            Me.columnEInvoiceEligibleSubmitDateFrom = MyBase.Columns("EInvoiceEligibleSubmitDateFrom")
            Me.columnEInvoiceEligibleSubmitDateTo = MyBase.Columns("EInvoiceEligibleSubmitDateTo")
            Me.columnEInvoiceEligibleScheduledSubmitDate = MyBase.Columns("EInvoiceEligibleScheduledSubmitDate")
            Me.columnEInvoiceEligibleRequestRejectDateFrom = MyBase.Columns("EInvoiceEligibleRequestRejectDateFrom")
            Me.columnEInvoiceEligibleRequestRejectDateTo = MyBase.Columns("EInvoiceEligibleRequestRejectDateTo")
            Me.columnEInvoiceEligibleCancelDateFrom = MyBase.Columns("EInvoiceEligibleCancelDateFrom")
            Me.columnEInvoiceEligibleCancelDateTo = MyBase.Columns("EInvoiceEligibleCancelDateTo")
            Me.columnIsConsolidatedEInvoice = MyBase.Columns("IsConsolidatedEInvoice")
            Me.columnEInvoiceDocumentNumber_Consolidated = MyBase.Columns("EInvoiceDocumentNumber_Consolidated")
            Me.columnEInvoiceRegName_Supplier = MyBase.Columns("EInvoiceRegName_Supplier")
            Me.columnEInvoiceRegName_Buyer = MyBase.Columns("EInvoiceRegName_Buyer")
            Me.columnEInvoiceRegTIN_Supplier = MyBase.Columns("EInvoiceRegTIN_Supplier")
            Me.columnEInvoiceRegNumber_Supplier = MyBase.Columns("EInvoiceRegNumber_Supplier")
            Me.columnEInvoiceSupplierRegType = MyBase.Columns("EInvoiceSupplierRegType")
            Me.columnEInvoiceRegSSTNumber_Supplier = MyBase.Columns("EInvoiceRegSSTNumber_Supplier")
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier = MyBase.Columns("EInvoiceRegTourismTaxRegNumber_Supplier")
            Me.columnEInvoiceRegEmail_Supplier = MyBase.Columns("EInvoiceRegEmail_Supplier")
            Me.columnAcEInvoiceSupplierMSICID_Supplier = MyBase.Columns("AcEInvoiceSupplierMSICID_Supplier")
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier = MyBase.Columns("EInvoiceRegBusinessActivityDescription_Supplier")
            Me.columnEInvoiceRegTIN_Buyer = MyBase.Columns("EInvoiceRegTIN_Buyer")
            Me.columnEInvoiceRegNumber_Buyer = MyBase.Columns("EInvoiceRegNumber_Buyer")
            Me.columnEInvoiceBuyerRegType = MyBase.Columns("EInvoiceBuyerRegType")
            Me.columnEInvoiceRegSSTNumber_Buyer = MyBase.Columns("EInvoiceRegSSTNumber_Buyer")
            Me.columnEInvoiceRegEmail_Buyer = MyBase.Columns("EInvoiceRegEmail_Buyer")
            Me.columnEInvoiceAddressLine0_Supplier = MyBase.Columns("EInvoiceAddressLine0_Supplier")
            Me.columnEInvoiceAddressLine1_Supplier = MyBase.Columns("EInvoiceAddressLine1_Supplier")
            Me.columnEInvoiceAddressLine2_Supplier = MyBase.Columns("EInvoiceAddressLine2_Supplier")
            Me.columnEInvoiceAddressPostalZone_Supplier = MyBase.Columns("EInvoiceAddressPostalZone_Supplier")
            Me.columnEInvoiceAddressCityName_Supplier = MyBase.Columns("EInvoiceAddressCityName_Supplier")
            Me.columnAcEInvoiceAddressStateID_Supplier = MyBase.Columns("AcEInvoiceAddressStateID_Supplier")
            Me.columnAcEInvoiceAddressCountryID_Supplier = MyBase.Columns("AcEInvoiceAddressCountryID_Supplier")
            Me.columnEInvoiceAddressLine0_Buyer = MyBase.Columns("EInvoiceAddressLine0_Buyer")
            Me.columnEInvoiceAddressLine1_Buyer = MyBase.Columns("EInvoiceAddressLine1_Buyer")
            Me.columnEInvoiceAddressLine2_Buyer = MyBase.Columns("EInvoiceAddressLine2_Buyer")
            Me.columnEInvoiceAddressPostalZone_Buyer = MyBase.Columns("EInvoiceAddressPostalZone_Buyer")
            Me.columnEInvoiceAddressCityName_Buyer = MyBase.Columns("EInvoiceAddressCityName_Buyer")
            Me.columnAcEInvoiceAddressStateID_Buyer = MyBase.Columns("AcEInvoiceAddressStateID_Buyer")
            Me.columnAcEInvoiceAddressCountryID_Buyer = MyBase.Columns("AcEInvoiceAddressCountryID_Buyer")
            Me.columnEInvoiceRegContactNumber_Supplier = MyBase.Columns("EInvoiceRegContactNumber_Supplier")
            Me.columnEInvoiceRegContactNumber_Buyer = MyBase.Columns("EInvoiceRegContactNumber_Buyer")
            Me.columnEInvoiceVersion = MyBase.Columns("EInvoiceVersion")
            Me.columnAcEInvoiceDocumentTypeID = MyBase.Columns("AcEInvoiceDocumentTypeID")
            Me.columnEInvoiceDocumentNumber = MyBase.Columns("EInvoiceDocumentNumber")
            Me.columnEInvoiceValidationUUID_Original = MyBase.Columns("EInvoiceValidationUUID_Original")
            Me.columnEInvoiceCancelReason = MyBase.Columns("EInvoiceCancelReason")
            Me.columnEInvoiceDate = MyBase.Columns("EInvoiceDate")
            Me.columnEInvoiceDateTime = MyBase.Columns("EInvoiceDateTime")
            Me.columnEInvoiceIssuerDigitalSignature = MyBase.Columns("EInvoiceIssuerDigitalSignature")
            Me.columnAcEInvoiceCurrencyID = MyBase.Columns("AcEInvoiceCurrencyID")
            Me.columnEInvoiceCurrencyRate = MyBase.Columns("EInvoiceCurrencyRate")
            Me.columnAcEInvoiceBillingFrequencyID = MyBase.Columns("AcEInvoiceBillingFrequencyID")
            Me.columnEInvoiceBillingPeriodStartDate = MyBase.Columns("EInvoiceBillingPeriodStartDate")
            Me.columnEInvoiceBillingPeriodEndDate = MyBase.Columns("EInvoiceBillingPeriodEndDate")
            Me.columnAcEInvoiceItemTaxTypeID_Document = MyBase.Columns("AcEInvoiceItemTaxTypeID_Document")
            Me.columnEInvoiceDocumentTaxAmountPerTaxType = MyBase.Columns("EInvoiceDocumentTaxAmountPerTaxType")
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType = MyBase.Columns("EInvoiceDocumentTotalTaxableAmountPerTaxType")
            Me.columnEInvoiceDocumentTaxExemptionDetails = MyBase.Columns("EInvoiceDocumentTaxExemptionDetails")
            Me.columnEInvoiceDocumentAmountExemptedFromTax = MyBase.Columns("EInvoiceDocumentAmountExemptedFromTax")
            Me.columnEInvoiceTotalExcludingTax = MyBase.Columns("EInvoiceTotalExcludingTax")
            Me.columnEInvoiceTotalIncludingTax = MyBase.Columns("EInvoiceTotalIncludingTax")
            Me.columnEInvoiceTotalNetAmount = MyBase.Columns("EInvoiceTotalNetAmount")
            Me.columnEInvoiceTotalDiscountValue = MyBase.Columns("EInvoiceTotalDiscountValue")
            Me.columnEInvoiceTotalFeeChargeAmount = MyBase.Columns("EInvoiceTotalFeeChargeAmount")
            Me.columnEInvoiceTotalTaxAmount = MyBase.Columns("EInvoiceTotalTaxAmount")
            Me.columnEInvoiceTotalPayableAmount = MyBase.Columns("EInvoiceTotalPayableAmount")
            Me.columnEInvoiceRoundingAmount = MyBase.Columns("EInvoiceRoundingAmount")
            Me.columnAcEInvoicePaymentModeID = MyBase.Columns("AcEInvoicePaymentModeID")
            Me.columnEInvoiceSupplierBankAccountNumber = MyBase.Columns("EInvoiceSupplierBankAccountNumber")
            Me.columnEInvoicePaymentTerms = MyBase.Columns("EInvoicePaymentTerms")
            Me.columnEInvoicePrePaymentAmount = MyBase.Columns("EInvoicePrePaymentAmount")
            Me.columnEInvoicePrePaymentDate = MyBase.Columns("EInvoicePrePaymentDate")
            Me.columnEInvoicePrePaymentDateTime = MyBase.Columns("EInvoicePrePaymentDateTime")
            Me.columnEInvoicePrePaymentReferenceNumber = MyBase.Columns("EInvoicePrePaymentReferenceNumber")
            Me.columnEInvoiceBillReferenceNumber = MyBase.Columns("EInvoiceBillReferenceNumber")
            Me.columnEInvoiceIsShippingRecipientApplicable = MyBase.Columns("EInvoiceIsShippingRecipientApplicable")
            Me.columnEInvoiceIsBillingSameAsShipping = MyBase.Columns("EInvoiceIsBillingSameAsShipping")
            Me.columnEInvoiceShippingRecipientName = MyBase.Columns("EInvoiceShippingRecipientName")
            Me.columnEInvoiceShippingRecipientAddressLine0 = MyBase.Columns("EInvoiceShippingRecipientAddressLine0")
            Me.columnEInvoiceShippingRecipientAddressLine1 = MyBase.Columns("EInvoiceShippingRecipientAddressLine1")
            Me.columnEInvoiceShippingRecipientAddressLine2 = MyBase.Columns("EInvoiceShippingRecipientAddressLine2")
            Me.columnEInvoiceShippingRecipientAddressPostalZone = MyBase.Columns("EInvoiceShippingRecipientAddressPostalZone")
            Me.columnEInvoiceShippingRecipientAddressCityName = MyBase.Columns("EInvoiceShippingRecipientAddressCityName")
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient = MyBase.Columns("AcEInvoiceAddressStateID_ShippingRecipient")
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient = MyBase.Columns("AcEInvoiceAddressCountryID_ShippingRecipient")
            Me.columnEInvoiceShippingRecipientTIN = MyBase.Columns("EInvoiceShippingRecipientTIN")
            Me.columnEInvoiceShippingRecipientRegNumber = MyBase.Columns("EInvoiceShippingRecipientRegNumber")
            Me.columnEInvoiceShippingRecipientRegType = MyBase.Columns("EInvoiceShippingRecipientRegType")
            Me.columnEInvoiceCustomsFormReferenceNumber = MyBase.Columns("EInvoiceCustomsFormReferenceNumber")
            Me.columnEInvoiceIncoterms = MyBase.Columns("EInvoiceIncoterms")
            Me.columnEInvoiceFreeTradeAgreement = MyBase.Columns("EInvoiceFreeTradeAgreement")
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter = MyBase.Columns("EInvoiceAuthorisationNumberForCertifiedExporter")
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber = MyBase.Columns("EInvoiceCustomsFormNo2ReferenceNumber")
            Me.columnEInvoiceAdditionalDiscountAmount = MyBase.Columns("EInvoiceAdditionalDiscountAmount")
            Me.columnEInvoiceAdditionalFeeAmount = MyBase.Columns("EInvoiceAdditionalFeeAmount")
            Me.columnEInvoiceOtherChargesIsEnabled = MyBase.Columns("EInvoiceOtherChargesIsEnabled")
            Me.columnEInvoiceOtherChargesAmount = MyBase.Columns("EInvoiceOtherChargesAmount")
            Me.columnEInvoiceOtherChargesReason = MyBase.Columns("EInvoiceOtherChargesReason")
            Me.columnEInvoiceSubmissionUUID = MyBase.Columns("EInvoiceSubmissionUUID")
            Me.columnEInvoiceValidationUUID = MyBase.Columns("EInvoiceValidationUUID")
            Me.columnEInvoiceValidationDateTime = MyBase.Columns("EInvoiceValidationDateTime")
            Me.columnEInvoiceValidationDate = MyBase.Columns("EInvoiceValidationDate")
            Me.columnEInvoiceValidationLink = MyBase.Columns("EInvoiceValidationLink")
            Me.columnEInvoiceProcessStamp = MyBase.Columns("EInvoiceProcessStamp")
            Me.columnEInvoiceProcessName = MyBase.Columns("EInvoiceProcessName")
            Me.columnEInvoiceProcessBy = MyBase.Columns("EInvoiceProcessBy")
            Me.columnEInvoiceProcessStartDate = MyBase.Columns("EInvoiceProcessStartDate")
            Me.columnEInvoiceProcessEndDate = MyBase.Columns("EInvoiceProcessEndDate")
            Me.columnEInvoiceProcessLog = MyBase.Columns("EInvoiceProcessLog")
            Me.columnEInvoiceTELBEBEXSelfServiceUrl = MyBase.Columns("EInvoiceTELBEBEXSelfServiceUrl")
            Me.columnAcEInvoiceDocumentOverallFlowID = MyBase.Columns("AcEInvoiceDocumentOverallFlowID")
            Me.columnAcEInvoiceAddressStateDesc_Supplier = MyBase.Columns("AcEInvoiceAddressStateDesc_Supplier")
            Me.columnAcEInvoiceAddressStateDesc_Buyer = MyBase.Columns("AcEInvoiceAddressStateDesc_Buyer")
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient = MyBase.Columns("AcEInvoiceAddressStateDesc_ShippingRecipient")
            Me.columnAcEInvoiceDocumentTypeDesc = MyBase.Columns("AcEInvoiceDocumentTypeDesc")
            Me.columnAcEInvoicePaymentModeDesc = MyBase.Columns("AcEInvoicePaymentModeDesc")
            Me.columnAcEInvoiceItemTaxTypeDesc_Document = MyBase.Columns("AcEInvoiceItemTaxTypeDesc_Document")
            Me.columnEInvoiceMatchType = MyBase.Columns("EInvoiceMatchType")
            Me.columnEInvoiceMatchDocumentNo = MyBase.Columns("EInvoiceMatchDocumentNo")
            Me.columnEInvoiceMatchReferenceNumber = MyBase.Columns("EInvoiceMatchReferenceNumber")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnIsSVDP = MyBase.Columns("IsSVDP")
        End Sub
        
    End Class
    
End Class

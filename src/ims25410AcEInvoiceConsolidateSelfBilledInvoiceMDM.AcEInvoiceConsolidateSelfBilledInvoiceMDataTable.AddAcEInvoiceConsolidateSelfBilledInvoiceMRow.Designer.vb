Option Strict Off
Option Explicit On

Partial Public Class ims25410AcEInvoiceConsolidateSelfBilledInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateSelfBilledInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceConsolidateSelfBilledInvoiceMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceConsolidateSelfBilledInvoiceMRow( _
                    ByVal AcEInvoiceConsolidateSelfBilledInvoiceMID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal SupplierDONumber As String,  _
                    ByVal SupplierInvoiceNumber As String,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTaxTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal DocumentLocalItemTaxTotal As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal ImportDeclarationNumber As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsEnableGST As String,  _
                    ByVal DocumentItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST As Decimal,  _
                    ByVal DocumentItemGSTAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTAmount As Decimal,  _
                    ByVal DocumentLocalItemGrossTotal As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithoutGST As Decimal,  _
                    ByVal AccountNoTrade As String,  _
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal DocumentIsGSTSelfBilled As String,  _
                    ByVal DocumentGSTSelfBilledApprovalNumber As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal DocumentItemGSTAdjustmentAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTAdjustmentAmount As Decimal,  _
                    ByVal DocumentItemGSTSystemAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTSystemAmount As Decimal,  _
                    ByVal AcTaxIDDocumentDiscount As String,  _
                    ByVal DocumentDiscountIsGSTInclusive As String,  _
                    ByVal DocumentDiscountGSTPercent As Decimal,  _
                    ByVal DocumentDiscountAmountWithGST As Decimal,  _
                    ByVal DocumentDiscountAmountWithoutGST As Decimal,  _
                    ByVal DocumentLocalDiscountAmountWithGST As Decimal,  _
                    ByVal DocumentLocalDiscountAmountWithoutGST As Decimal,  _
                    ByVal DocumentDiscountGSTAmount As Decimal,  _
                    ByVal DocumentLocalDiscountGSTAmount As Decimal,  _
                    ByVal DocumentTotalGSTAmount As Decimal,  _
                    ByVal DocumentTotalLocalGSTAmount As Decimal,  _
                    ByVal AccountNoGSTForDiscount As String,  _
                    ByVal AccountDescGSTForDiscount As String,  _
                    ByVal IsDeferredGST As String,  _
                    ByVal GSTDocumentDate As Date,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal DocumentItemGSTAdjustmentAmount_SRCA_C As Decimal,  _
                    ByVal DocumentItemLocalGSTAdjustmentAmount_SRCA_C As Decimal,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsAllowExceedCreditLimit As String,  _
                    ByVal IsAllowExceedCreditTerm As String,  _
                    ByVal TermDays As Integer,  _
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
                    ByVal EInvoiceMatchReferenceNumber As String) As AcEInvoiceConsolidateSelfBilledInvoiceMRow
            Dim rowAcEInvoiceConsolidateSelfBilledInvoiceMRow As AcEInvoiceConsolidateSelfBilledInvoiceMRow = CType(Me.NewRow,AcEInvoiceConsolidateSelfBilledInvoiceMRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceConsolidateSelfBilledInvoiceMID, AcSupplierID, AcLocationID, DocumentDate, AcTermID, SupplierDONumber, SupplierInvoiceNumber, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ImportDeclarationNumber, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyID, AcCompanyName, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTax, AccountDescDiscount, DocumentIsGSTSelfBilled, DocumentGSTSelfBilledApprovalNumber, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, DocumentItemGSTAdjustmentAmount, DocumentItemLocalGSTAdjustmentAmount, DocumentItemGSTSystemAmount, DocumentItemLocalGSTSystemAmount, AcTaxIDDocumentDiscount, DocumentDiscountIsGSTInclusive, DocumentDiscountGSTPercent, DocumentDiscountAmountWithGST, DocumentDiscountAmountWithoutGST, DocumentLocalDiscountAmountWithGST, DocumentLocalDiscountAmountWithoutGST, DocumentDiscountGSTAmount, DocumentLocalDiscountGSTAmount, DocumentTotalGSTAmount, DocumentTotalLocalGSTAmount, AccountNoGSTForDiscount, AccountDescGSTForDiscount, IsDeferredGST, GSTDocumentDate, AcPurchaseGroupMID, DocumentItemGSTAdjustmentAmount_SRCA_C, DocumentItemLocalGSTAdjustmentAmount_SRCA_C, SSTExemptionCertNumber, IsEnableSLT, IsEnableSVT, IsAllowExceedCreditLimit, IsAllowExceedCreditTerm, TermDays, IsEnableEInvoiceMYS, AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID, AcEInvoiceDocumentOverallStatusID, ConsolidatedEInvoiceEligibleSubmitDateFrom, ConsolidatedEInvoiceEligibleSubmitDateTo, ConsolidatedEInvoiceScheduledSubmitDate, EInvoiceEligibleSubmitDateFrom, EInvoiceEligibleSubmitDateTo, EInvoiceEligibleScheduledSubmitDate, EInvoiceEligibleRequestRejectDateFrom, EInvoiceEligibleRequestRejectDateTo, EInvoiceEligibleCancelDateFrom, EInvoiceEligibleCancelDateTo, IsConsolidatedEInvoice, EInvoiceDocumentNumber_Consolidated, EInvoiceRegName_Supplier, EInvoiceRegName_Buyer, EInvoiceRegTIN_Supplier, EInvoiceRegNumber_Supplier, EInvoiceSupplierRegType, EInvoiceRegSSTNumber_Supplier, EInvoiceRegTourismTaxRegNumber_Supplier, EInvoiceRegEmail_Supplier, AcEInvoiceSupplierMSICID_Supplier, EInvoiceRegBusinessActivityDescription_Supplier, EInvoiceRegTIN_Buyer, EInvoiceRegNumber_Buyer, EInvoiceBuyerRegType, EInvoiceRegSSTNumber_Buyer, EInvoiceRegEmail_Buyer, EInvoiceAddressLine0_Supplier, EInvoiceAddressLine1_Supplier, EInvoiceAddressLine2_Supplier, EInvoiceAddressPostalZone_Supplier, EInvoiceAddressCityName_Supplier, AcEInvoiceAddressStateID_Supplier, AcEInvoiceAddressCountryID_Supplier, EInvoiceAddressLine0_Buyer, EInvoiceAddressLine1_Buyer, EInvoiceAddressLine2_Buyer, EInvoiceAddressPostalZone_Buyer, EInvoiceAddressCityName_Buyer, AcEInvoiceAddressStateID_Buyer, AcEInvoiceAddressCountryID_Buyer, EInvoiceRegContactNumber_Supplier, EInvoiceRegContactNumber_Buyer, EInvoiceVersion, AcEInvoiceDocumentTypeID, EInvoiceDocumentNumber, EInvoiceValidationUUID_Original, EInvoiceCancelReason, EInvoiceDate, EInvoiceDateTime, EInvoiceIssuerDigitalSignature, AcEInvoiceCurrencyID, EInvoiceCurrencyRate, AcEInvoiceBillingFrequencyID, EInvoiceBillingPeriodStartDate, EInvoiceBillingPeriodEndDate, AcEInvoiceItemTaxTypeID_Document, EInvoiceDocumentTaxAmountPerTaxType, EInvoiceDocumentTotalTaxableAmountPerTaxType, EInvoiceDocumentTaxExemptionDetails, EInvoiceDocumentAmountExemptedFromTax, EInvoiceTotalExcludingTax, EInvoiceTotalIncludingTax, EInvoiceTotalNetAmount, EInvoiceTotalDiscountValue, EInvoiceTotalFeeChargeAmount, EInvoiceTotalTaxAmount, EInvoiceTotalPayableAmount, EInvoiceRoundingAmount, AcEInvoicePaymentModeID, EInvoiceSupplierBankAccountNumber, EInvoicePaymentTerms, EInvoicePrePaymentAmount, EInvoicePrePaymentDate, EInvoicePrePaymentDateTime, EInvoicePrePaymentReferenceNumber, EInvoiceBillReferenceNumber, EInvoiceIsShippingRecipientApplicable, EInvoiceIsBillingSameAsShipping, EInvoiceShippingRecipientName, EInvoiceShippingRecipientAddressLine0, EInvoiceShippingRecipientAddressLine1, EInvoiceShippingRecipientAddressLine2, EInvoiceShippingRecipientAddressPostalZone, EInvoiceShippingRecipientAddressCityName, AcEInvoiceAddressStateID_ShippingRecipient, AcEInvoiceAddressCountryID_ShippingRecipient, EInvoiceShippingRecipientTIN, EInvoiceShippingRecipientRegNumber, EInvoiceShippingRecipientRegType, EInvoiceCustomsFormReferenceNumber, EInvoiceIncoterms, EInvoiceFreeTradeAgreement, EInvoiceAuthorisationNumberForCertifiedExporter, EInvoiceCustomsFormNo2ReferenceNumber, EInvoiceAdditionalDiscountAmount, EInvoiceAdditionalFeeAmount, EInvoiceOtherChargesIsEnabled, EInvoiceOtherChargesAmount, EInvoiceOtherChargesReason, EInvoiceSubmissionUUID, EInvoiceValidationUUID, EInvoiceValidationDateTime, EInvoiceValidationDate, EInvoiceValidationLink, EInvoiceProcessStamp, EInvoiceProcessName, EInvoiceProcessBy, EInvoiceProcessStartDate, EInvoiceProcessEndDate, EInvoiceProcessLog, EInvoiceTELBEBEXSelfServiceUrl, AcEInvoiceDocumentOverallFlowID, AcEInvoiceAddressStateDesc_Supplier, AcEInvoiceAddressStateDesc_Buyer, AcEInvoiceAddressStateDesc_ShippingRecipient, AcEInvoiceDocumentTypeDesc, AcEInvoicePaymentModeDesc, AcEInvoiceItemTaxTypeDesc_Document, EInvoiceMatchType, EInvoiceMatchDocumentNo, EInvoiceMatchReferenceNumber}
            rowAcEInvoiceConsolidateSelfBilledInvoiceMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcEInvoiceConsolidateSelfBilledInvoiceMRow)
            Return rowAcEInvoiceConsolidateSelfBilledInvoiceMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceConsolidateSelfBilledInvoiceMID(ByVal AcEInvoiceConsolidateSelfBilledInvoiceMID As String) As AcEInvoiceConsolidateSelfBilledInvoiceMRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceConsolidateSelfBilledInvoiceMID}),AcEInvoiceConsolidateSelfBilledInvoiceMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceConsolidateSelfBilledInvoiceMDataTable = CType(MyBase.Clone,AcEInvoiceConsolidateSelfBilledInvoiceMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceConsolidateSelfBilledInvoiceMDataTable()
        End Function
        
    End Class
    
End Class

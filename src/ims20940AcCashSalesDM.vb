' Part of a typed in-memory table of cash sales documents inside the ims20940AcCashSalesDM
' DataSet: it adds rows, finds one again, and copies the table. AddAcCSMRow builds a detached row
' from the table, fills every column in one assignment and attaches it. After that,
' FindByDocumentNo can retrieve the row through the table's single-column key. Clone and
' CreateInstance work as a pair: the base DataTable copy logic asks CreateInstance for the new
' object, and Clone then casts it and finishes its setup. With Option Strict Off, implicit
' narrowing conversions and late binding compile without errors in this file.
Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRow)
        
        ''' <summary>
        ''' Adds a new row holding one value for every column, passed by position, and returns the
        ''' attached row so the caller can keep working with it. The Date, Decimal and Integer
        ''' parameters are value types, so this overload can never store DBNull in those columns.
        ''' Passing Nothing for a Date gives #1/1/0001#, and for an Integer or Decimal gives 0, and
        ''' that value is then stored as real data. The DebuggerNonUserCode attribute makes the
        ''' debugger step over this method rather than stop inside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCSMRow( _
                    ByVal DocumentNo As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcSalesmanID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentTime As Date,  _
                    ByVal DocumentStatus As String,  _
                    ByVal AcPersonalID As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal TableNo As String,  _
                    ByVal PaxCount As Integer,  _
                    ByVal AmountCash As Decimal,  _
                    ByVal AmountCard As Decimal,  _
                    ByVal AmountOther As Decimal,  _
                    ByVal AmountChange As Decimal,  _
                    ByVal AmountGross As Decimal,  _
                    ByVal AmountDiscount As Decimal,  _
                    ByVal AmountGovernmentTax As Decimal,  _
                    ByVal AmountServiceCharge As Decimal,  _
                    ByVal AmountBankCharge As Decimal,  _
                    ByVal AmountCentBalance As Decimal,  _
                    ByVal AmountNet As Decimal,  _
                    ByVal AmountFinal As Decimal,  _
                    ByVal AcDiscountCode As String,  _
                    ByVal DiscountReason As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal IsGSTFullTaxInv As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AcSalesmanName As String,  _
                    ByVal Name As String,  _
                    ByVal AcDiscountDesc As String,  _
                    ByVal AcCountryID As String,  _
                    ByVal IsEnableGST As String,  _
                    ByVal AmountGST As Decimal,  _
                    ByVal AmountLocalGST As Decimal,  _
                    ByVal AmountGSTExclusive As Decimal,  _
                    ByVal AmountLocalGSTExclusive As Decimal,  _
                    ByVal AcTaxIDServiceCharge As String,  _
                    ByVal IsServiceChargeCompoundTax As String,  _
                    ByVal AmountServiceChargeGSTAmount As Decimal,  _
                    ByVal AmountServiceChargeWithGSTAmount As Decimal,  _
                    ByVal AmountServiceChargeWithoutGSTAmount As Decimal,  _
                    ByVal AmountItemAmountTotal As Decimal,  _
                    ByVal AmountItemDiscountTotal As Decimal,  _
                    ByVal AmountGSTTotal As Decimal,  _
                    ByVal AmountOtherBalance As Decimal,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AccountNoBankCharge As String,  _
                    ByVal AccountNoServiceCharge As String,  _
                    ByVal AccountNoServiceChargeGST As String,  _
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AccountNoRoundCent As String,  _
                    ByVal AccountNoOtherBalance As String,  _
                    ByVal AccountNoSalesCashCollect As String,  _
                    ByVal AcCountryName As String,  _
                    ByVal AccountDescBankCharge As String,  _
                    ByVal AccountDescServiceCharge As String,  _
                    ByVal AccountDescServiceChargeGST As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AccountDescRoundCent As String,  _
                    ByVal AccountDescOtherBalance As String,  _
                    ByVal AccountDescSalesCashCollect As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal ShipToRemark As String,  _
                    ByVal ShipToShipVia As String,  _
                    ByVal ShipToAddress1 As String,  _
                    ByVal ShipToAddress2 As String,  _
                    ByVal ShipToAddress3 As String,  _
                    ByVal ShipToAddress4 As String,  _
                    ByVal ShipToPhone1 As String,  _
                    ByVal ShipToPhone2 As String,  _
                    ByVal ShipToFax As String,  _
                    ByVal ShipToContact1 As String,  _
                    ByVal ShipToContact2 As String,  _
                    ByVal ShipToAttention As String,  _
                    ByVal IsRoundCent As String,  _
                    ByVal ExportDeclarationNumber As String,  _
                    ByVal AcDocumentChannelID As String,  _
                    ByVal AcDocumentChannelOrderID As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal AcShippingMethodID As String,  _
                    ByVal AcShippingMethodDesc As String,  _
                    ByVal MatchPaymentCode As String,  _
                    ByVal MatchPaymentCardNumber As String,  _
                    ByVal MatchPaymentApprovalCode As String,  _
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
                    ByVal PreviousMileage As Integer,  _
                    ByVal CurrentMileage As Integer,  _
                    ByVal IsPresetNextServiceDate As String,  _
                    ByVal NextServiceDate As Date,  _
                    ByVal AcWSMechanicID As String,  _
                    ByVal AcWSMechanicName As String,  _
                    ByVal NextServiceMileage As Integer,  _
                    ByVal EyePractitioner As String,  _
                    ByVal AcPOSOrderStatusID As String,  _
                    ByVal RefNo As String,  _
                    ByVal RefundReason As String,  _
                    ByVal RefundReasonRemark As String,  _
                    ByVal RefundApprovedBy As String) As AcCSMRow
            ' NewRow creates a row with this table's schema and its column defaults but does not
            ' add it to Rows. Until the Add below, the row is invisible to the table, its
            ' constraints and its events. The CType to AcCSMRow relies on NewRow producing
            ' AcCSMRow instances for this table; a plain DataRow here would make the cast throw
            ' InvalidCastException.
            Dim rowAcCSMRow As AcCSMRow = CType(Me.NewRow,AcCSMRow)
            ' Values are matched to columns purely by array position, never by name. DocumentNo at
            ' index 0 goes to the column with ordinal 0, and PaxCount at index 12 goes to the
            ' column with ordinal 12. This list must therefore follow the table's column order
            ' exactly, and its length must match the parameter list above. If a column is inserted
            ' or moved without editing this list, every later value shifts one slot and either
            ' lands in the wrong column or fails conversion there.
            Dim columnValuesArray() As Object = New Object() {DocumentNo, AcCompanyID, AcLocationID, AcTerminalID, AcCustomerID, AcSalesmanID, DocumentDate, DocumentTime, DocumentStatus, AcPersonalID, DocumentRemark, TableNo, PaxCount, AmountCash, AmountCard, AmountOther, AmountChange, AmountGross, AmountDiscount, AmountGovernmentTax, AmountServiceCharge, AmountBankCharge, AmountCentBalance, AmountNet, AmountFinal, AcDiscountCode, DiscountReason, RefundReceiptNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsDepositTransaction, IsGSTFullTaxInv, AcCompanyName, AcLocationDesc, AcCustomerName, AcSalesmanName, Name, AcDiscountDesc, AcCountryID, IsEnableGST, AmountGST, AmountLocalGST, AmountGSTExclusive, AmountLocalGSTExclusive, AcTaxIDServiceCharge, IsServiceChargeCompoundTax, AmountServiceChargeGSTAmount, AmountServiceChargeWithGSTAmount, AmountServiceChargeWithoutGSTAmount, AmountItemAmountTotal, AmountItemDiscountTotal, AmountGSTTotal, AmountOtherBalance, AcAccountDepartmentID, AcAccountJobID, AccountNoBankCharge, AccountNoServiceCharge, AccountNoServiceChargeGST, AccountNoDiscount, AccountNoTax, AccountNoRoundCent, AccountNoOtherBalance, AccountNoSalesCashCollect, AcCountryName, AccountDescBankCharge, AccountDescServiceCharge, AccountDescServiceChargeGST, AccountDescTax, AccountDescDiscount, AccountDescRoundCent, AccountDescOtherBalance, AccountDescSalesCashCollect, AcAccountDepartmentDesc, AcAccountJobDesc, ShipToRemark, ShipToShipVia, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, IsRoundCent, ExportDeclarationNumber, AcDocumentChannelID, AcDocumentChannelOrderID, IsEnableSLT, IsEnableSVT, SSTExemptionCertNumber, AcShippingMethodID, AcShippingMethodDesc, MatchPaymentCode, MatchPaymentCardNumber, MatchPaymentApprovalCode, IsEnableEInvoiceMYS, AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID, AcEInvoiceDocumentOverallStatusID, ConsolidatedEInvoiceEligibleSubmitDateFrom, ConsolidatedEInvoiceEligibleSubmitDateTo, ConsolidatedEInvoiceScheduledSubmitDate, EInvoiceEligibleSubmitDateFrom, EInvoiceEligibleSubmitDateTo, EInvoiceEligibleScheduledSubmitDate, EInvoiceEligibleRequestRejectDateFrom, EInvoiceEligibleRequestRejectDateTo, EInvoiceEligibleCancelDateFrom, EInvoiceEligibleCancelDateTo, IsConsolidatedEInvoice, EInvoiceDocumentNumber_Consolidated, EInvoiceRegName_Supplier, EInvoiceRegName_Buyer, EInvoiceRegTIN_Supplier, EInvoiceRegNumber_Supplier, EInvoiceSupplierRegType, EInvoiceRegSSTNumber_Supplier, EInvoiceRegTourismTaxRegNumber_Supplier, EInvoiceRegEmail_Supplier, AcEInvoiceSupplierMSICID_Supplier, EInvoiceRegBusinessActivityDescription_Supplier, EInvoiceRegTIN_Buyer, EInvoiceRegNumber_Buyer, EInvoiceBuyerRegType, EInvoiceRegSSTNumber_Buyer, EInvoiceRegEmail_Buyer, EInvoiceAddressLine0_Supplier, EInvoiceAddressLine1_Supplier, EInvoiceAddressLine2_Supplier, EInvoiceAddressPostalZone_Supplier, EInvoiceAddressCityName_Supplier, AcEInvoiceAddressStateID_Supplier, AcEInvoiceAddressCountryID_Supplier, EInvoiceAddressLine0_Buyer, EInvoiceAddressLine1_Buyer, EInvoiceAddressLine2_Buyer, EInvoiceAddressPostalZone_Buyer, EInvoiceAddressCityName_Buyer, AcEInvoiceAddressStateID_Buyer, AcEInvoiceAddressCountryID_Buyer, EInvoiceRegContactNumber_Supplier, EInvoiceRegContactNumber_Buyer, EInvoiceVersion, AcEInvoiceDocumentTypeID, EInvoiceDocumentNumber, EInvoiceValidationUUID_Original, EInvoiceCancelReason, EInvoiceDate, EInvoiceDateTime, EInvoiceIssuerDigitalSignature, AcEInvoiceCurrencyID, EInvoiceCurrencyRate, AcEInvoiceBillingFrequencyID, EInvoiceBillingPeriodStartDate, EInvoiceBillingPeriodEndDate, AcEInvoiceItemTaxTypeID_Document, EInvoiceDocumentTaxAmountPerTaxType, EInvoiceDocumentTotalTaxableAmountPerTaxType, EInvoiceDocumentTaxExemptionDetails, EInvoiceDocumentAmountExemptedFromTax, EInvoiceTotalExcludingTax, EInvoiceTotalIncludingTax, EInvoiceTotalNetAmount, EInvoiceTotalDiscountValue, EInvoiceTotalFeeChargeAmount, EInvoiceTotalTaxAmount, EInvoiceTotalPayableAmount, EInvoiceRoundingAmount, AcEInvoicePaymentModeID, EInvoiceSupplierBankAccountNumber, EInvoicePaymentTerms, EInvoicePrePaymentAmount, EInvoicePrePaymentDate, EInvoicePrePaymentDateTime, EInvoicePrePaymentReferenceNumber, EInvoiceBillReferenceNumber, EInvoiceIsShippingRecipientApplicable, EInvoiceIsBillingSameAsShipping, EInvoiceShippingRecipientName, EInvoiceShippingRecipientAddressLine0, EInvoiceShippingRecipientAddressLine1, EInvoiceShippingRecipientAddressLine2, EInvoiceShippingRecipientAddressPostalZone, EInvoiceShippingRecipientAddressCityName, AcEInvoiceAddressStateID_ShippingRecipient, AcEInvoiceAddressCountryID_ShippingRecipient, EInvoiceShippingRecipientTIN, EInvoiceShippingRecipientRegNumber, EInvoiceShippingRecipientRegType, EInvoiceCustomsFormReferenceNumber, EInvoiceIncoterms, EInvoiceFreeTradeAgreement, EInvoiceAuthorisationNumberForCertifiedExporter, EInvoiceCustomsFormNo2ReferenceNumber, EInvoiceAdditionalDiscountAmount, EInvoiceAdditionalFeeAmount, EInvoiceOtherChargesIsEnabled, EInvoiceOtherChargesAmount, EInvoiceOtherChargesReason, EInvoiceSubmissionUUID, EInvoiceValidationUUID, EInvoiceValidationDateTime, EInvoiceValidationDate, EInvoiceValidationLink, EInvoiceProcessStamp, EInvoiceProcessName, EInvoiceProcessBy, EInvoiceProcessStartDate, EInvoiceProcessEndDate, EInvoiceProcessLog, EInvoiceTELBEBEXSelfServiceUrl, AcEInvoiceDocumentOverallFlowID, AcEInvoiceAddressStateDesc_Supplier, AcEInvoiceAddressStateDesc_Buyer, AcEInvoiceAddressStateDesc_ShippingRecipient, AcEInvoiceDocumentTypeDesc, AcEInvoicePaymentModeDesc, AcEInvoiceItemTaxTypeDesc_Document, EInvoiceMatchType, EInvoiceMatchDocumentNo, EInvoiceMatchReferenceNumber, PreviousMileage, CurrentMileage, IsPresetNextServiceDate, NextServiceDate, AcWSMechanicID, AcWSMechanicName, NextServiceMileage, EyePractitioner, AcPOSOrderStatusID, RefNo, RefundReason, RefundReasonRemark, RefundApprovedBy}
            ' Assigning ItemArray sets all columns in one operation and converts each value to its
            ' column's DataType. A value that cannot be converted, such as non-numeric text headed
            ' for an Integer column like Stamp, raises ArgumentException, and the row is then
            ' never added because the exception happens before the Add. An array with more entries
            ' than the table has columns also raises ArgumentException.
            rowAcCSMRow.ItemArray = columnValuesArray
            ' Adding to Rows is where constraints are enforced and the RowChanging and RowChanged
            ' events fire. FindByDocumentNo implies DocumentNo is the primary key, so a second row
            ' with an existing document number raises ConstraintException here and is not added. A
            ' Nothing or DBNull value in a column that disallows nulls raises
            ' NoNullAllowedException at this point as well.
            Me.Rows.Add(rowAcCSMRow)
            ' Returns the same instance that now lives in Rows, so property changes the caller
            ' makes on it are changes to the table's data. After the Add its RowState is Added,
            ' and it stays Added through further edits until AcceptChanges is called on the row,
            ' table or DataSet.
            Return rowAcCSMRow
        End Function
        
        ''' <summary>
        ''' Looks up one document by its number through the table's primary-key index rather than by
        ''' scanning every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As AcCSMRow
            ' Rows.Find is given a one-element key array, so it only works when the primary key
            ' has exactly one column. With no primary key it throws MissingPrimaryKeyException,
            ' and with a multi-column key it throws ArgumentException. When no row matches, Find
            ' returns Nothing and the cast passes Nothing through unchanged, so callers must test
            ' the result before reading its properties. Whether "a1" finds a row keyed "A1"
            ' depends on the table's CaseSensitive setting, which Find applies to string keys.
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),AcCSMRow)
        End Function
        
        ''' <summary>
        ''' Produces an empty copy of this table, with the same columns and constraints but none of
        ''' the rows, still typed as AcCSMDataTable so its typed members remain usable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone obtains the new object through CreateInstance below and then copies the
            ' schema into it, which is why the cast to AcCSMDataTable succeeds. Rows, their values
            ' and their row states are not copied, so the clone always starts empty regardless of
            ' how many rows this table holds.
            Dim cln As AcCSMDataTable = CType(MyBase.Clone,AcCSMDataTable)
            ' Runs InitVars on the new table only after MyBase.Clone has finished copying the
            ' schema into it. Whatever InitVars sets up is therefore based on the clone's own
            ' complete set of columns rather than carried over from this table.
            cln.InitVars
            ' The result is declared as DataTable to match the overridden signature. Callers that
            ' want the typed members, such as FindByDocumentNo or AddAcCSMRow, must cast it back
            ' to AcCSMDataTable first.
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the DataTable base class whenever it needs a fresh, empty instance of this
        ''' table's type, as Clone does above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning a new AcCSMDataTable keeps every base-created copy of this table typed, so
            ' code that casts the result of Clone to AcCSMDataTable keeps working. The instance
            ' comes from the parameterless constructor, with whatever setup that constructor
            ' performs, and the base class fills in the copied schema afterwards.
            Return New AcCSMDataTable()
        End Function
        
    End Class
    
End Class

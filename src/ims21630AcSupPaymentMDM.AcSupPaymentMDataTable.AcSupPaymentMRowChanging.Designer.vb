Option Strict Off
Option Explicit On

Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupPaymentMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPaymentMRow)
        
        Private columnIsSVDP As Global.System.Data.DataColumn
        
        Private columnAcSupPaymentMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentItemAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemAppliedDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemBalanceAmount As Global.System.Data.DataColumn
        
        Private columnDocumentPaymentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnSupplierAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoTrade As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnImportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnAcSupPaymentTypeID As Global.System.Data.DataColumn
        
        Private columnPayee As Global.System.Data.DataColumn
        
        Private columnBusinessRegisterNumber As Global.System.Data.DataColumn
        
        Private columnMatchPaymentItemReferenceNumber As Global.System.Data.DataColumn
        
        Private columnMatchDocumentNumber As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAdjustmentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAdjustmentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTSystemAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTSystemAmount As Global.System.Data.DataColumn
        
        Private columnDocumentTotalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentTotalLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnIsDeferredGST As Global.System.Data.DataColumn
        
        Private columnGSTDocumentDate As Global.System.Data.DataColumn
        
        Private columnIsDetailRemarkFollowMaster As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAppliedDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyBalanceAmount As Global.System.Data.DataColumn
        
        Private columnDocumentPaymentCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeLossAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainLossAmount As Global.System.Data.DataColumn
        
        Private columnMatchBillPaymentMethodID As Global.System.Data.DataColumn
        
        Private columnPayableBankAccountInfo As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnAcCurrencyIDPayment As Global.System.Data.DataColumn
        
        Private columnCurrencyRatePayment As Global.System.Data.DataColumn
        
        Private columnAcPayeeID As Global.System.Data.DataColumn
        
        Private columnAcBankID As Global.System.Data.DataColumn
        
        Private columnPayeeBankAccountNumber As Global.System.Data.DataColumn
        
        Private columnPayeeAccountName As Global.System.Data.DataColumn
        
        Private columnPayeeBillingEmail As Global.System.Data.DataColumn
        
        Private columnPayeeResidentStatus As Global.System.Data.DataColumn
        
        Private columnPayeeResidentIDType As Global.System.Data.DataColumn
        
        Private columnPayeeResidentIDNumber As Global.System.Data.DataColumn
        
        Private columnPayeeResidentPurposeCode As Global.System.Data.DataColumn
        
        Private columnPayeeResidentReasonOfPayment As Global.System.Data.DataColumn
        
        Private columnPayeeTransferType As Global.System.Data.DataColumn
        
        Private columnPayeePaymentType As Global.System.Data.DataColumn
        
        Private columnPayeeAcBankSwiftCodeID As Global.System.Data.DataColumn
        
        Private columnAcBankSwiftCodeDesc As Global.System.Data.DataColumn
        
        Private columnPayeeAcBillerCodeID As Global.System.Data.DataColumn
        
        Private columnAcBillerCodeDesc As Global.System.Data.DataColumn
        
        Private columnPayeeProxyType As Global.System.Data.DataColumn
        
        Private columnPayeeDuitNowID As Global.System.Data.DataColumn
        
        Private columnPayeeCountryCode As Global.System.Data.DataColumn
        
        Private columnPayeeIsSendEmail As Global.System.Data.DataColumn
        
        Private columnAcBankName As Global.System.Data.DataColumn
        
        Private columnIsPaymentVoid As Global.System.Data.DataColumn
        
        Private columnPaymentVoidDate As Global.System.Data.DataColumn
        
        Private columnPayeePaymentMode As Global.System.Data.DataColumn
        
        Private columnPayeeProductGroup As Global.System.Data.DataColumn
        
        Private columnIsEnableEInvoiceMYS As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentStatusID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallStatusID As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceEligibleSubmitDateFrom As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceEligibleSubmitDateTo As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceScheduledSubmitDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleSubmitDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleSubmitDateTo As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleScheduledSubmitDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleRequestRejectDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleRequestRejectDateTo As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleCancelDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleCancelDateTo As Global.System.Data.DataColumn
        
        Private columnIsConsolidatedEInvoice As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentNumber_Consolidated As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegName_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegName_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTIN_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceSupplierRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegSSTNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTourismTaxRegNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegEmail_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceSupplierMSICID_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegBusinessActivityDescription_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTIN_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceBuyerRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegSSTNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegEmail_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine0_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine1_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine2_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressPostalZone_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressCityName_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine0_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine1_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine2_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressPostalZone_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressCityName_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegContactNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegContactNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceVersion As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationUUID_Original As Global.System.Data.DataColumn
        
        Private columnEInvoiceCancelReason As Global.System.Data.DataColumn
        
        Private columnEInvoiceDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoiceIssuerDigitalSignature As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID As Global.System.Data.DataColumn
        
        Private columnEInvoiceCurrencyRate As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceBillingFrequencyID As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillingPeriodStartDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillingPeriodEndDate As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID_Document As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTaxAmountPerTaxType As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTotalTaxableAmountPerTaxType As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTaxExemptionDetails As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentAmountExemptedFromTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalExcludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalIncludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalNetAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalDiscountValue As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalFeeChargeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalTaxAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalPayableAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceRoundingAmount As Global.System.Data.DataColumn
        
        Private columnAcEInvoicePaymentModeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceSupplierBankAccountNumber As Global.System.Data.DataColumn
        
        Private columnEInvoicePaymentTerms As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentAmount As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentDate As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsShippingRecipientApplicable As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsBillingSameAsShipping As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientName As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine0 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine1 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine2 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressPostalZone As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressCityName As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientTIN As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientRegNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceCustomsFormReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceIncoterms As Global.System.Data.DataColumn
        
        Private columnEInvoiceFreeTradeAgreement As Global.System.Data.DataColumn
        
        Private columnEInvoiceAuthorisationNumberForCertifiedExporter As Global.System.Data.DataColumn
        
        Private columnEInvoiceCustomsFormNo2ReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceAdditionalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceAdditionalFeeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesIsEnabled As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesReason As Global.System.Data.DataColumn
        
        Private columnEInvoiceSubmissionUUID As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationUUID As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationLink As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessStamp As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessName As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessBy As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessStartDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessEndDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessLog As Global.System.Data.DataColumn
        
        Private columnEInvoiceTELBEBEXSelfServiceUrl As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoicePaymentModeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc_Document As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchType As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchReferenceNumber As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentMRowChanging As AcSupPaymentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentMRowChanged As AcSupPaymentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentMRowDeleting As AcSupPaymentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupPaymentMRowDeleted As AcSupPaymentMRowChangeEventHandler
        
        Public ReadOnly Property IsSVDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSVDP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupPaymentM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupPaymentMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPaymentMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemAppliedDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemAppliedDiscountAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemAppliedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemAppliedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemBalanceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentUnappliedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentUnappliedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCancelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCancel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierAcCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplierAcCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGrossTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTaxTotal
            End Get
        End Property
        
    End Class
    
End Class

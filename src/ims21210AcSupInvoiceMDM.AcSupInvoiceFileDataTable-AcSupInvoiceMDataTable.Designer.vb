Option Strict Off
Option Explicit On

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupInvoiceFileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupInvoiceFileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupInvoiceFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSupInvoiceFileRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceFileRowChanged(Me, New AcSupInvoiceFileRowChangeEvent(CType(e.Row,AcSupInvoiceFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupInvoiceFileRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceFileRowChanging(Me, New AcSupInvoiceFileRowChangeEvent(CType(e.Row,AcSupInvoiceFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupInvoiceFileRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceFileRowDeleted(Me, New AcSupInvoiceFileRowChangeEvent(CType(e.Row,AcSupInvoiceFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupInvoiceFileRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceFileRowDeleting(Me, New AcSupInvoiceFileRowChangeEvent(CType(e.Row,AcSupInvoiceFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupInvoiceFileRow(ByVal row As AcSupInvoiceFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21210AcSupInvoiceMDM = New ims21210AcSupInvoiceMDM()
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
            attribute2.FixedValue = "AcSupInvoiceFileDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupInvoiceMRow)
        
        Private columnIsSVDP As Global.System.Data.DataColumn
        
        Private columnAcSupInvoiceMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnAcTermID As Global.System.Data.DataColumn
        
        Private columnSupplierDONumber As Global.System.Data.DataColumn
        
        Private columnSupplierInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnImportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnAcTermDesc As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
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
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnDocumentIsGSTSelfBilled As Global.System.Data.DataColumn
        
        Private columnDocumentGSTSelfBilledApprovalNumber As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAdjustmentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAdjustmentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTSystemAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTSystemAmount As Global.System.Data.DataColumn
        
        Private columnAcTaxIDDocumentDiscount As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountGSTPercent As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentTotalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentTotalLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTForDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTForDiscount As Global.System.Data.DataColumn
        
        Private columnIsDeferredGST As Global.System.Data.DataColumn
        
        Private columnGSTDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalMatchAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalBalanceAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCurrencyMatchAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCurrencyBalanceAmount As Global.System.Data.DataColumn
        
        Private columnAcPurchaseGroupMID As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAdjustmentAmount_SRCA_C As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAdjustmentAmount_SRCA_C As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnLocalCreditLimit As Global.System.Data.DataColumn
        
        Private columnLocalBalanceAmount As Global.System.Data.DataColumn
        
        Private columnLongestOutstandingDate As Global.System.Data.DataColumn
        
        Private columnLongestOustandingDays As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnTermDays As Global.System.Data.DataColumn
        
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
        
        Private columnAdvanceCostCalculationMethod As Global.System.Data.DataColumn
        
        Private columnDocumentItemAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnEInvoicePeppolReceiverID As Global.System.Data.DataColumn
        
        Private columnAcPeppolTransactionMID As Global.System.Data.DataColumn
        
        Private columnPeppolGalsaroSyncDateTime As Global.System.Data.DataColumn
        
        Private columnIsIncomingPeppolRequest As Global.System.Data.DataColumn
        
        Private columnPeppolStatus As Global.System.Data.DataColumn
        
        Private columnPeppolCustomizationID As Global.System.Data.DataColumn
        
        Private columnPeppolSenderID As Global.System.Data.DataColumn
        
        Private columnPeppolSubmissionType As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationQRImg As Global.System.Data.DataColumn
        
        Private columnPeppolPaymentTNC_Supplier As Global.System.Data.DataColumn
        
        Private columnPeppolInvoiceReferenceID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID_Invoice As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID_Tax As Global.System.Data.DataColumn
        
        Private columnPeppolInvoicePaymentDueDate As Global.System.Data.DataColumn
        
        Private columnAcPeppolBillingFrequencyID As Global.System.Data.DataColumn
        
        Private columnPeppolInvoiceNote As Global.System.Data.DataColumn
        
        Private columnPeppolPurchaseOrderReference As Global.System.Data.DataColumn
        
        Private columnPeppolSupplierBankAccountName As Global.System.Data.DataColumn
        
        Private columnPeppolOtherDetailsReason As Global.System.Data.DataColumn
        
        Private columnPeppolFileSourceSystem As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField1 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField2 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField3 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField4 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField5 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField6 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField7 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField8 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField9 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField10 As Global.System.Data.DataColumn
        
        Private columnPeppolSubmissionCallbackUrl As Global.System.Data.DataColumn
        
        Private columnAcPeppolTransactionDID As Global.System.Data.DataColumn
        
        Private columnPeppolOriginalInvoiceNo As Global.System.Data.DataColumn
        
        Private columnPeppolSellerItemName As Global.System.Data.DataColumn
        
        Private columnPeppolSellerItemID As Global.System.Data.DataColumn
        
        Private columnPeppolPurchaseOrderLineReference As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTotalIncludingTax As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceMRowChanging As AcSupInvoiceMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceMRowChanged As AcSupInvoiceMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceMRowDeleting As AcSupInvoiceMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceMRowDeleted As AcSupInvoiceMRowChangeEventHandler
        
        Public ReadOnly Property IsSVDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSVDP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupInvoiceM"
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
        Public ReadOnly Property AcSupInvoiceMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupInvoiceMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierID
            End Get
        End Property
        
    End Class
    
End Class

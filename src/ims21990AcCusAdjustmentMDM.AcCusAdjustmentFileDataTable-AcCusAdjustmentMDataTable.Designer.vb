Option Strict Off
Option Explicit On

Partial Public Class ims21990AcCusAdjustmentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusAdjustmentFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusAdjustmentFileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusAdjustmentFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusAdjustmentFileRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentFileRowChanged(Me, New AcCusAdjustmentFileRowChangeEvent(CType(e.Row,AcCusAdjustmentFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusAdjustmentFileRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentFileRowChanging(Me, New AcCusAdjustmentFileRowChangeEvent(CType(e.Row,AcCusAdjustmentFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusAdjustmentFileRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentFileRowDeleted(Me, New AcCusAdjustmentFileRowChangeEvent(CType(e.Row,AcCusAdjustmentFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusAdjustmentFileRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusAdjustmentFileRowDeleting(Me, New AcCusAdjustmentFileRowChangeEvent(CType(e.Row,AcCusAdjustmentFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusAdjustmentFileRow(ByVal row As AcCusAdjustmentFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21990AcCusAdjustmentMDM = New ims21990AcCusAdjustmentMDM()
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
            attribute2.FixedValue = "AcCusAdjustmentFileDataTable"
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
    Partial Public Class AcCusAdjustmentMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusAdjustmentMRow)
        
        Private columnIsSVDP As Global.System.Data.DataColumn
        
        Private columnAcCusAdjustmentMID As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnAcTermID As Global.System.Data.DataColumn
        
        Private columnAcSalesmanID As Global.System.Data.DataColumn
        
        Private columnAcCusAdjustmentTypeID As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedAmount As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnDocumentYourReference As Global.System.Data.DataColumn
        
        Private columnShipToRemark As Global.System.Data.DataColumn
        
        Private columnShipToShipVia As Global.System.Data.DataColumn
        
        Private columnShipToAddress1 As Global.System.Data.DataColumn
        
        Private columnShipToAddress2 As Global.System.Data.DataColumn
        
        Private columnShipToAddress3 As Global.System.Data.DataColumn
        
        Private columnShipToAddress4 As Global.System.Data.DataColumn
        
        Private columnShipToPhone1 As Global.System.Data.DataColumn
        
        Private columnShipToPhone2 As Global.System.Data.DataColumn
        
        Private columnShipToFax As Global.System.Data.DataColumn
        
        Private columnShipToContact1 As Global.System.Data.DataColumn
        
        Private columnShipToContact2 As Global.System.Data.DataColumn
        
        Private columnShipToAttention As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCustomerName As Global.System.Data.DataColumn
        
        Private columnAcTermDesc As Global.System.Data.DataColumn
        
        Private columnAcSalesmanName As Global.System.Data.DataColumn
        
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
        
        Private columnAcCountryID As Global.System.Data.DataColumn
        
        Private columnAcCountryName As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnExportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeLossAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainLossAmount As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnAcShippingMethodID As Global.System.Data.DataColumn
        
        Private columnAcShippingMethodDesc As Global.System.Data.DataColumn
        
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
        
        Public ReadOnly Property IsSVDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSVDP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCusAdjustmentM"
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
        Public ReadOnly Property AcCusAdjustmentMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusAdjustmentMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerID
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
        Public ReadOnly Property AcTermIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTermID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSalesmanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusAdjustmentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusAdjustmentTypeID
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
        Public ReadOnly Property DocumentItemTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDiscountAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNetAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentCentBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentCentBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentFinalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentFinalAmount
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentMRowChanging As AcCusAdjustmentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentMRowChanged As AcCusAdjustmentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentMRowDeleting As AcCusAdjustmentMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusAdjustmentMRowDeleted As AcCusAdjustmentMRowChangeEventHandler
        
    End Class
    
End Class

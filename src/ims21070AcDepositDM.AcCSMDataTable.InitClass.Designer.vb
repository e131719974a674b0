Option Strict Off
Option Explicit On

Partial Public Class ims21070AcDepositDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcTerminalID = New Global.System.Data.DataColumn("AcTerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTerminalID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnDocumentStatus = New Global.System.Data.DataColumn("DocumentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentStatus)
            Me.columnAcPersonalID = New Global.System.Data.DataColumn("AcPersonalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPersonalID)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnTableNo = New Global.System.Data.DataColumn("TableNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableNo)
            Me.columnPaxCount = New Global.System.Data.DataColumn("PaxCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaxCount)
            Me.columnAmountCash = New Global.System.Data.DataColumn("AmountCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCash)
            Me.columnAmountCard = New Global.System.Data.DataColumn("AmountCard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCard)
            Me.columnAmountOther = New Global.System.Data.DataColumn("AmountOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountOther)
            Me.columnAmountChange = New Global.System.Data.DataColumn("AmountChange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountChange)
            Me.columnAmountGross = New Global.System.Data.DataColumn("AmountGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountGross)
            Me.columnAmountDiscount = New Global.System.Data.DataColumn("AmountDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDiscount)
            Me.columnAmountGovernmentTax = New Global.System.Data.DataColumn("AmountGovernmentTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountGovernmentTax)
            Me.columnAmountServiceCharge = New Global.System.Data.DataColumn("AmountServiceCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountServiceCharge)
            Me.columnAmountBankCharge = New Global.System.Data.DataColumn("AmountBankCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBankCharge)
            Me.columnAmountCentBalance = New Global.System.Data.DataColumn("AmountCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCentBalance)
            Me.columnAmountNet = New Global.System.Data.DataColumn("AmountNet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountNet)
            Me.columnAmountFinal = New Global.System.Data.DataColumn("AmountFinal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountFinal)
            Me.columnAcDiscountCode = New Global.System.Data.DataColumn("AcDiscountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountCode)
            Me.columnDiscountReason = New Global.System.Data.DataColumn("DiscountReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountReason)
            Me.columnRefundReceiptNo = New Global.System.Data.DataColumn("RefundReceiptNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReceiptNo)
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
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnAcSalesmanName = New Global.System.Data.DataColumn("AcSalesmanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanName)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAcDiscountDesc = New Global.System.Data.DataColumn("AcDiscountDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDiscountDesc)
            Me.columnAcCountryID = New Global.System.Data.DataColumn("AcCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCountryID)
            Me.columnIsEnableGST = New Global.System.Data.DataColumn("IsEnableGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGST)
            Me.columnAmountGST = New Global.System.Data.DataColumn("AmountGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountGST)
            Me.columnAmountLocalGST = New Global.System.Data.DataColumn("AmountLocalGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountLocalGST)
            Me.columnAmountGSTExclusive = New Global.System.Data.DataColumn("AmountGSTExclusive", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountGSTExclusive)
            Me.columnAmountLocalGSTExclusive = New Global.System.Data.DataColumn("AmountLocalGSTExclusive", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountLocalGSTExclusive)
            Me.columnAcTaxIDServiceCharge = New Global.System.Data.DataColumn("AcTaxIDServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDServiceCharge)
            Me.columnIsServiceChargeCompoundTax = New Global.System.Data.DataColumn("IsServiceChargeCompoundTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsServiceChargeCompoundTax)
            Me.columnAmountServiceChargeGSTAmount = New Global.System.Data.DataColumn("AmountServiceChargeGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountServiceChargeGSTAmount)
            Me.columnAmountServiceChargeWithGSTAmount = New Global.System.Data.DataColumn("AmountServiceChargeWithGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountServiceChargeWithGSTAmount)
            Me.columnAmountServiceChargeWithoutGSTAmount = New Global.System.Data.DataColumn("AmountServiceChargeWithoutGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountServiceChargeWithoutGSTAmount)
            Me.columnAmountItemAmountTotal = New Global.System.Data.DataColumn("AmountItemAmountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountItemAmountTotal)
            Me.columnAmountItemDiscountTotal = New Global.System.Data.DataColumn("AmountItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountItemDiscountTotal)
            Me.columnAmountGSTTotal = New Global.System.Data.DataColumn("AmountGSTTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountGSTTotal)
            Me.columnAmountOtherBalance = New Global.System.Data.DataColumn("AmountOtherBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountOtherBalance)
            Me.columnAcTaxIDDeposit = New Global.System.Data.DataColumn("AcTaxIDDeposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDDeposit)
            Me.columnIsDepositCompoundTax = New Global.System.Data.DataColumn("IsDepositCompoundTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositCompoundTax)
            Me.columnDepositGSTPercent = New Global.System.Data.DataColumn("DepositGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositGSTPercent)
            Me.columnAmountDepositWithGSTAmount = New Global.System.Data.DataColumn("AmountDepositWithGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDepositWithGSTAmount)
            Me.columnAmountDepositWithoutGSTAmount = New Global.System.Data.DataColumn("AmountDepositWithoutGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDepositWithoutGSTAmount)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAccountNoBankCharge = New Global.System.Data.DataColumn("AccountNoBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoBankCharge)
            Me.columnAccountNoServiceCharge = New Global.System.Data.DataColumn("AccountNoServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoServiceCharge)
            Me.columnAccountNoServiceChargeGST = New Global.System.Data.DataColumn("AccountNoServiceChargeGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoServiceChargeGST)
            Me.columnAccountNoDiscount = New Global.System.Data.DataColumn("AccountNoDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDiscount)
            Me.columnAccountNoTax = New Global.System.Data.DataColumn("AccountNoTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTax)
            Me.columnAccountNoRoundCent = New Global.System.Data.DataColumn("AccountNoRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoRoundCent)
            Me.columnAccountNoOtherBalance = New Global.System.Data.DataColumn("AccountNoOtherBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoOtherBalance)
            Me.columnAccountNoSalesCashCollect = New Global.System.Data.DataColumn("AccountNoSalesCashCollect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoSalesCashCollect)
            Me.columnAccountNoDepositGST = New Global.System.Data.DataColumn("AccountNoDepositGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDepositGST)
            Me.columnAcCountryName = New Global.System.Data.DataColumn("AcCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCountryName)
            Me.columnAccountDescBankCharge = New Global.System.Data.DataColumn("AccountDescBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescBankCharge)
            Me.columnAccountDescServiceCharge = New Global.System.Data.DataColumn("AccountDescServiceCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescServiceCharge)
            Me.columnAccountDescServiceChargeGST = New Global.System.Data.DataColumn("AccountDescServiceChargeGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescServiceChargeGST)
            Me.columnAccountDescTax = New Global.System.Data.DataColumn("AccountDescTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTax)
            Me.columnAccountDescDiscount = New Global.System.Data.DataColumn("AccountDescDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDiscount)
            Me.columnAccountDescRoundCent = New Global.System.Data.DataColumn("AccountDescRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescRoundCent)
            Me.columnAccountDescOtherBalance = New Global.System.Data.DataColumn("AccountDescOtherBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescOtherBalance)
            Me.columnAccountDescSalesCashCollect = New Global.System.Data.DataColumn("AccountDescSalesCashCollect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescSalesCashCollect)
            Me.columnAccountDescDepositGST = New Global.System.Data.DataColumn("AccountDescDepositGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDepositGST)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnDepositCollectionDate = New Global.System.Data.DataColumn("DepositCollectionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositCollectionDate)
            Me.columnIsDepositVoid = New Global.System.Data.DataColumn("IsDepositVoid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositVoid)
            Me.columnDepositRemark = New Global.System.Data.DataColumn("DepositRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositRemark)
            Me.columnIsDepositRefund = New Global.System.Data.DataColumn("IsDepositRefund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositRefund)
            Me.columnAmountDepositTotal = New Global.System.Data.DataColumn("AmountDepositTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDepositTotal)
            Me.columnAmountDepositGSTAmount = New Global.System.Data.DataColumn("AmountDepositGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDepositGSTAmount)
            Me.columnDepositNo = New Global.System.Data.DataColumn("DepositNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositNo)
            Me.columnAmountBalance = New Global.System.Data.DataColumn("AmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalance)
            Me.columnRecordStatus = New Global.System.Data.DataColumn("RecordStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordStatus)
            Me.columnIsRoundCent = New Global.System.Data.DataColumn("IsRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRoundCent)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnEyePractitioner = New Global.System.Data.DataColumn("EyePractitioner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEyePractitioner)
            Me.columnAcPOSOrderStatusID = New Global.System.Data.DataColumn("AcPOSOrderStatusID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPOSOrderStatusID)
            Me.columnRefundReason = New Global.System.Data.DataColumn("RefundReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReason)
            Me.columnRefundReasonRemark = New Global.System.Data.DataColumn("RefundReasonRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundReasonRemark)
            Me.columnRefundApprovedBy = New Global.System.Data.DataColumn("RefundApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundApprovedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCSM", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.Caption = "Document Number"
            Me.columnDocumentNo.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcTerminalID.AllowDBNull = false
            Me.columnAcTerminalID.Caption = "Terminal ID"
            Me.columnAcTerminalID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.Caption = "Salesman ID"
            Me.columnAcSalesmanID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDocumentTime.AllowDBNull = false
            Me.columnDocumentTime.Caption = "Document Time"
            Me.columnDocumentStatus.AllowDBNull = false
            Me.columnDocumentStatus.Caption = "Document Status"
            Me.columnDocumentStatus.MaxLength = 1
            Me.columnAcPersonalID.AllowDBNull = false
            Me.columnAcPersonalID.Caption = "Cashier ID"
            Me.columnAcPersonalID.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnTableNo.Caption = "Table Number"
            Me.columnTableNo.MaxLength = 20
            Me.columnPaxCount.AllowDBNull = false
            Me.columnPaxCount.Caption = "Pax Count"
            Me.columnAmountCash.AllowDBNull = false
            Me.columnAmountCash.Caption = "Collected Cash"
            Me.columnAmountCard.AllowDBNull = false
            Me.columnAmountCard.Caption = "Collected Card"
            Me.columnAmountOther.AllowDBNull = false
            Me.columnAmountOther.Caption = "Collected Other"
            Me.columnAmountChange.AllowDBNull = false
            Me.columnAmountChange.Caption = "Change Amount"
            Me.columnAmountGross.AllowDBNull = false
            Me.columnAmountGross.Caption = "Gross Amount"
            Me.columnAmountDiscount.AllowDBNull = false
            Me.columnAmountDiscount.Caption = "Discount Amount"
            Me.columnAmountGovernmentTax.AllowDBNull = false
            Me.columnAmountGovernmentTax.Caption = "Government Tax Amount"
            Me.columnAmountServiceCharge.AllowDBNull = false
            Me.columnAmountServiceCharge.Caption = "Service Charge Amount"
            Me.columnAmountBankCharge.AllowDBNull = false
            Me.columnAmountBankCharge.Caption = "Bank Charge"
            Me.columnAmountCentBalance.AllowDBNull = false
            Me.columnAmountCentBalance.Caption = "Cent Balance"
            Me.columnAmountNet.AllowDBNull = false
            Me.columnAmountNet.Caption = "Net Amount"
            Me.columnAmountFinal.AllowDBNull = false
            Me.columnAmountFinal.Caption = "Final Amount"
            Me.columnAcDiscountCode.Caption = "Discount Code"
            Me.columnAcDiscountCode.MaxLength = 20
            Me.columnDiscountReason.Caption = "Discount Reason"
            Me.columnDiscountReason.MaxLength = 100
            Me.columnRefundReceiptNo.Caption = "Refund Receipt Number"
            Me.columnRefundReceiptNo.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAcSalesmanName.Caption = "Salesman Name"
            Me.columnAcSalesmanName.MaxLength = 100
            Me.columnName.Caption = "Cashier Name"
            Me.columnName.MaxLength = 100
            Me.columnAcDiscountDesc.Caption = "Discount Description"
            Me.columnAcDiscountDesc.MaxLength = 100
            Me.columnAcCountryID.Caption = "Export To Country"
            Me.columnAcCountryID.MaxLength = 20
            Me.columnIsEnableGST.AllowDBNull = false
            Me.columnIsEnableGST.Caption = "Is Enable GST"
            Me.columnIsEnableGST.MaxLength = 1
            Me.columnAmountGST.AllowDBNull = false
            Me.columnAmountGST.Caption = "Tax Amount (Item)"
            Me.columnAmountLocalGST.AllowDBNull = false
            Me.columnAmountLocalGST.Caption = "Tax Amount (Local)"
            Me.columnAmountGSTExclusive.AllowDBNull = false
            Me.columnAmountGSTExclusive.Caption = "Tax Amount (Exclusive)"
            Me.columnAmountLocalGSTExclusive.AllowDBNull = false
            Me.columnAmountLocalGSTExclusive.Caption = "Tax Amount (Local Exclusive)"
            Me.columnAcTaxIDServiceCharge.AllowDBNull = false
            Me.columnAcTaxIDServiceCharge.Caption = "Tax Code (Service Charge)"
            Me.columnAcTaxIDServiceCharge.MaxLength = 20
            Me.columnIsServiceChargeCompoundTax.AllowDBNull = false
            Me.columnIsServiceChargeCompoundTax.Caption = "Service Charge (GST Inclusive)"
            Me.columnIsServiceChargeCompoundTax.MaxLength = 1
            Me.columnAmountServiceChargeGSTAmount.AllowDBNull = false
            Me.columnAmountServiceChargeGSTAmount.Caption = "Tax Amount (Service Charge)"
            Me.columnAmountServiceChargeWithGSTAmount.AllowDBNull = false
            Me.columnAmountServiceChargeWithGSTAmount.Caption = "Service Charge (With Tax)"
            Me.columnAmountServiceChargeWithoutGSTAmount.AllowDBNull = false
            Me.columnAmountServiceChargeWithoutGSTAmount.Caption = "Service Charge (Without Tax)"
            Me.columnAmountItemAmountTotal.AllowDBNull = false
            Me.columnAmountItemAmountTotal.Caption = "Item Amount Total (Before Discount)"
            Me.columnAmountItemDiscountTotal.AllowDBNull = false
            Me.columnAmountItemDiscountTotal.Caption = "Item Discount Total"
            Me.columnAmountGSTTotal.AllowDBNull = false
            Me.columnAmountGSTTotal.Caption = "Tax Total"
            Me.columnAmountOtherBalance.AllowDBNull = false
            Me.columnAmountOtherBalance.Caption = "Other Balance Amount"
            Me.columnAcTaxIDDeposit.AllowDBNull = false
            Me.columnAcTaxIDDeposit.Caption = "Tax Code (Service Charge)"
            Me.columnAcTaxIDDeposit.MaxLength = 20
            Me.columnIsDepositCompoundTax.AllowDBNull = false
            Me.columnIsDepositCompoundTax.Caption = "Deposit (Tax Inclusive)"
            Me.columnIsDepositCompoundTax.MaxLength = 1
            Me.columnDepositGSTPercent.AllowDBNull = false
            Me.columnDepositGSTPercent.Caption = "Deposit Tax Percent"
            Me.columnAmountDepositWithGSTAmount.AllowDBNull = false
            Me.columnAmountDepositWithGSTAmount.Caption = "Deposit (With GST)"
            Me.columnAmountDepositWithoutGSTAmount.AllowDBNull = false
            Me.columnAmountDepositWithoutGSTAmount.Caption = "Deposit (Without GST)"
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Account Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Account Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAccountNoBankCharge.AllowDBNull = false
            Me.columnAccountNoBankCharge.Caption = "Account Number (Bank Charge)"
            Me.columnAccountNoBankCharge.MaxLength = 20
            Me.columnAccountNoServiceCharge.AllowDBNull = false
            Me.columnAccountNoServiceCharge.Caption = "Account Number (Service Charge)"
            Me.columnAccountNoServiceCharge.MaxLength = 20
            Me.columnAccountNoServiceChargeGST.AllowDBNull = false
            Me.columnAccountNoServiceChargeGST.Caption = "Account Number (Service Charge Tax)"
            Me.columnAccountNoServiceChargeGST.MaxLength = 20
            Me.columnAccountNoDiscount.AllowDBNull = false
            Me.columnAccountNoDiscount.Caption = "Account Number (Sales Discount)"
            Me.columnAccountNoDiscount.MaxLength = 20
            Me.columnAccountNoTax.AllowDBNull = false
            Me.columnAccountNoTax.Caption = "Account Number (Sales Tax)"
            Me.columnAccountNoTax.MaxLength = 20
            Me.columnAccountNoRoundCent.AllowDBNull = false
            Me.columnAccountNoRoundCent.Caption = "Account Number (Round Cent)"
            Me.columnAccountNoRoundCent.MaxLength = 20
            Me.columnAccountNoOtherBalance.AllowDBNull = false
            Me.columnAccountNoOtherBalance.Caption = "Account Number (Other Balance)"
            Me.columnAccountNoOtherBalance.MaxLength = 20
            Me.columnAccountNoSalesCashCollect.AllowDBNull = false
            Me.columnAccountNoSalesCashCollect.Caption = "Account Number (Sales Cash Collect)"
            Me.columnAccountNoSalesCashCollect.MaxLength = 20
            Me.columnAccountNoDepositGST.AllowDBNull = false
            Me.columnAccountNoDepositGST.Caption = "Account Number (Deposit Tax)"
            Me.columnAcCountryName.Caption = "Country Name"
            Me.columnAcCountryName.MaxLength = 100
            Me.columnAccountDescBankCharge.AllowDBNull = false
            Me.columnAccountDescBankCharge.Caption = "Account Description (Bank Charge)"
            Me.columnAccountDescBankCharge.MaxLength = 100
            Me.columnAccountDescServiceCharge.AllowDBNull = false
            Me.columnAccountDescServiceCharge.Caption = "Account Description (Service Charge)"
            Me.columnAccountDescServiceCharge.MaxLength = 100
            Me.columnAccountDescServiceChargeGST.AllowDBNull = false
            Me.columnAccountDescServiceChargeGST.Caption = "Account Description (Service Charge Tax)"
            Me.columnAccountDescServiceChargeGST.MaxLength = 100
            Me.columnAccountDescTax.AllowDBNull = false
            Me.columnAccountDescTax.Caption = "Account Description (Sales Tax)"
            Me.columnAccountDescTax.MaxLength = 100
            Me.columnAccountDescDiscount.AllowDBNull = false
            Me.columnAccountDescDiscount.Caption = "Account Description (Sales Discount)"
            Me.columnAccountDescDiscount.MaxLength = 100
            Me.columnAccountDescRoundCent.AllowDBNull = false
            Me.columnAccountDescRoundCent.Caption = "Account Description (Round Cent)"
            Me.columnAccountDescRoundCent.MaxLength = 100
            Me.columnAccountDescOtherBalance.AllowDBNull = false
            Me.columnAccountDescOtherBalance.Caption = "Account Description (Other Balance)"
            Me.columnAccountDescOtherBalance.MaxLength = 100
            Me.columnAccountDescSalesCashCollect.AllowDBNull = false
            Me.columnAccountDescSalesCashCollect.Caption = "Account Description (Sales Cash Collect)"
            Me.columnAccountDescSalesCashCollect.MaxLength = 100
            Me.columnAccountDescDepositGST.AllowDBNull = false
            Me.columnAccountDescDepositGST.Caption = "Account Description (Deposit Tax)"
            Me.columnAccountDescDepositGST.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Account Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Account Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnRefNo.Caption = "Reference Number"
            Me.columnRefNo.MaxLength = 20
            Me.columnDepositCollectionDate.AllowDBNull = false
            Me.columnDepositCollectionDate.Caption = "Goods Collection Date"
            Me.columnIsDepositVoid.AllowDBNull = false
            Me.columnIsDepositVoid.Caption = "Is Deposit Void"
            Me.columnIsDepositVoid.MaxLength = 1
            Me.columnDepositRemark.AllowDBNull = false
            Me.columnDepositRemark.Caption = "Deposit Remark"
            Me.columnIsDepositRefund.AllowDBNull = false
            Me.columnIsDepositRefund.Caption = "Is Deposit Refund"
            Me.columnIsDepositRefund.MaxLength = 1
            Me.columnAmountDepositTotal.AllowDBNull = false
            Me.columnAmountDepositTotal.Caption = "Deposit Amount"
            Me.columnAmountDepositGSTAmount.AllowDBNull = false
            Me.columnAmountDepositGSTAmount.Caption = "Deposit (GST Amount)"
            Me.columnDepositNo.Caption = "Deposit Number"
            Me.columnDepositNo.MaxLength = 20
            Me.columnAmountBalance.AllowDBNull = false
            Me.columnAmountBalance.Caption = "Balance Amount"
            Me.columnRecordStatus.AllowDBNull = false
            Me.columnRecordStatus.Caption = "Record Status"
            Me.columnIsRoundCent.AllowDBNull = false
            Me.columnIsRoundCent.Caption = "Round Cent"
            Me.columnIsRoundCent.MaxLength = 1
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Is Enable SLT"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Is Enable SVT"
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Cert Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnEyePractitioner.Caption = "Eye Practitioner"
            Me.columnEyePractitioner.MaxLength = 20
            Me.columnAcPOSOrderStatusID.Caption = "Order Status ID"
            Me.columnAcPOSOrderStatusID.MaxLength = 20
            Me.columnRefundReason.MaxLength = 100
            Me.columnRefundReasonRemark.MaxLength = 200
            Me.columnRefundApprovedBy.MaxLength = 20
            
            Me.ExtendedProperties.Add("Generator_RowClassName", "AcCSMRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "AcCSMRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "AcCSMRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "AcCSMDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableAcCSM")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AcCSMDeposit")
        End Sub
        
    End Class
    
End Class

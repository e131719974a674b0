Option Strict Off
Option Explicit On

Partial Public Class ims21900AcJournalEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcJournalEntryDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcJournalEntryDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcJournalEntryDID = New Global.System.Data.DataColumn("AcJournalEntryDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcJournalEntryDID)
            Me.columnAcJournalEntryMID = New Global.System.Data.DataColumn("AcJournalEntryMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcJournalEntryMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAccountNo = New Global.System.Data.DataColumn("AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNo)
            Me.columnAmountDebit = New Global.System.Data.DataColumn("AmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebit)
            Me.columnAmountCredit = New Global.System.Data.DataColumn("AmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCredit)
            Me.columnAmountBalance = New Global.System.Data.DataColumn("AmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalance)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
            Me.columnAcCountryID = New Global.System.Data.DataColumn("AcCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCountryID)
            Me.columnImportDeclarationNumber = New Global.System.Data.DataColumn("ImportDeclarationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDeclarationNumber)
            Me.columnItemIsCapitalGoods = New Global.System.Data.DataColumn("ItemIsCapitalGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsCapitalGoods)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnItemIsGSTInclusive = New Global.System.Data.DataColumn("ItemIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsGSTInclusive)
            Me.columnItemGSTPercent = New Global.System.Data.DataColumn("ItemGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTPercent)
            Me.columnAmountDebitInput = New Global.System.Data.DataColumn("AmountDebitInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebitInput)
            Me.columnAmountCreditInput = New Global.System.Data.DataColumn("AmountCreditInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCreditInput)
            Me.columnAmountBalanceInput = New Global.System.Data.DataColumn("AmountBalanceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalanceInput)
            Me.columnAmountDebitWithGST = New Global.System.Data.DataColumn("AmountDebitWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebitWithGST)
            Me.columnAmountCreditWithGST = New Global.System.Data.DataColumn("AmountCreditWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCreditWithGST)
            Me.columnAmountBalanceWithGST = New Global.System.Data.DataColumn("AmountBalanceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalanceWithGST)
            Me.columnAmountDebitWithoutGST = New Global.System.Data.DataColumn("AmountDebitWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebitWithoutGST)
            Me.columnAmountCreditWithoutGST = New Global.System.Data.DataColumn("AmountCreditWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCreditWithoutGST)
            Me.columnAmountBalanceWithoutGST = New Global.System.Data.DataColumn("AmountBalanceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalanceWithoutGST)
            Me.columnAmountDebitGSTAmount = New Global.System.Data.DataColumn("AmountDebitGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebitGSTAmount)
            Me.columnAmountCreditGSTAmount = New Global.System.Data.DataColumn("AmountCreditGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCreditGSTAmount)
            Me.columnAmountBalanceGSTAmount = New Global.System.Data.DataColumn("AmountBalanceGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalanceGSTAmount)
            Me.columnAccountNoGST = New Global.System.Data.DataColumn("AccountNoGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGST)
            Me.columnAcAccountDepartmentIDGST = New Global.System.Data.DataColumn("AcAccountDepartmentIDGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentIDGST)
            Me.columnAcAccountJobIDGST = New Global.System.Data.DataColumn("AcAccountJobIDGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobIDGST)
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
            Me.columnAccountDesc = New Global.System.Data.DataColumn("AccountDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCountryName = New Global.System.Data.DataColumn("AcCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCountryName)
            Me.columnAccountDescGST = New Global.System.Data.DataColumn("AccountDescGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGST)
            Me.columnAmountDebitGSTAdjustmentAmount = New Global.System.Data.DataColumn("AmountDebitGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebitGSTAdjustmentAmount)
            Me.columnAmountDebitGSTSystemAmount = New Global.System.Data.DataColumn("AmountDebitGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebitGSTSystemAmount)
            Me.columnAmountCreditGSTAdjustmentAmount = New Global.System.Data.DataColumn("AmountCreditGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCreditGSTAdjustmentAmount)
            Me.columnAmountCreditGSTSystemAmount = New Global.System.Data.DataColumn("AmountCreditGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCreditGSTSystemAmount)
            Me.columnBankReferenceNumber = New Global.System.Data.DataColumn("BankReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankReferenceNumber)
            Me.columnAccountNoDeferredGST = New Global.System.Data.DataColumn("AccountNoDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDeferredGST)
            Me.columnAccountDescDeferredGST = New Global.System.Data.DataColumn("AccountDescDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDeferredGST)
            Me.columnGSTBusinessName = New Global.System.Data.DataColumn("GSTBusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBusinessName)
            Me.columnGSTBusinessRegistrationNo = New Global.System.Data.DataColumn("GSTBusinessRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBusinessRegistrationNo)
            Me.columnGSTBussinessGSTRegistrationNo = New Global.System.Data.DataColumn("GSTBussinessGSTRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBussinessGSTRegistrationNo)
            Me.columnGSTImportDeclarationNo = New Global.System.Data.DataColumn("GSTImportDeclarationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTImportDeclarationNo)
            Me.columnGSTCountry = New Global.System.Data.DataColumn("GSTCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTCountry)
            Me.columnGSTBillNumber = New Global.System.Data.DataColumn("GSTBillNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBillNumber)
            Me.columnGSTBillDate = New Global.System.Data.DataColumn("GSTBillDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTBillDate)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnLocalAmountDebitWithGST = New Global.System.Data.DataColumn("LocalAmountDebitWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebitWithGST)
            Me.columnLocalAmountCreditWithGST = New Global.System.Data.DataColumn("LocalAmountCreditWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCreditWithGST)
            Me.columnLocalAmountBalanceWithGST = New Global.System.Data.DataColumn("LocalAmountBalanceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountBalanceWithGST)
            Me.columnLocalAmountDebitWithoutGST = New Global.System.Data.DataColumn("LocalAmountDebitWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebitWithoutGST)
            Me.columnLocalAmountCreditWithoutGST = New Global.System.Data.DataColumn("LocalAmountCreditWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCreditWithoutGST)
            Me.columnLocalAmountBalanceWithoutGST = New Global.System.Data.DataColumn("LocalAmountBalanceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountBalanceWithoutGST)
            Me.columnLocalAmountDebitGSTAmount = New Global.System.Data.DataColumn("LocalAmountDebitGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebitGSTAmount)
            Me.columnLocalAmountCreditGSTAmount = New Global.System.Data.DataColumn("LocalAmountCreditGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCreditGSTAmount)
            Me.columnLocalAmountBalanceGSTAmount = New Global.System.Data.DataColumn("LocalAmountBalanceGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountBalanceGSTAmount)
            Me.columnLocalAmountDebitGSTAdjustmentAmount = New Global.System.Data.DataColumn("LocalAmountDebitGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebitGSTAdjustmentAmount)
            Me.columnLocalAmountDebitGSTSystemAmount = New Global.System.Data.DataColumn("LocalAmountDebitGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebitGSTSystemAmount)
            Me.columnLocalAmountCreditGSTAdjustmentAmount = New Global.System.Data.DataColumn("LocalAmountCreditGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCreditGSTAdjustmentAmount)
            Me.columnLocalAmountCreditGSTSystemAmount = New Global.System.Data.DataColumn("LocalAmountCreditGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCreditGSTSystemAmount)
            Me.columnLocalAmountDebit = New Global.System.Data.DataColumn("LocalAmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebit)
            Me.columnLocalAmountCredit = New Global.System.Data.DataColumn("LocalAmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCredit)
            Me.columnLocalAmountBalance = New Global.System.Data.DataColumn("LocalAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountBalance)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcJournalEntryD", New Global.System.Data.DataColumn() {Me.columnAcJournalEntryDID}, true))
            Me.columnAcJournalEntryDID.AllowDBNull = false
            Me.columnAcJournalEntryDID.Unique = true
            Me.columnAcJournalEntryDID.Caption = "Record ID"
            Me.columnAcJournalEntryDID.MaxLength = 40
            Me.columnAcJournalEntryMID.AllowDBNull = false
            Me.columnAcJournalEntryMID.Caption = "Document Number"
            Me.columnAcJournalEntryMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAccountNo.AllowDBNull = false
            Me.columnAccountNo.Caption = "Account"
            Me.columnAccountNo.MaxLength = 20
            Me.columnAmountDebit.AllowDBNull = false
            Me.columnAmountDebit.Caption = "Debit*"
            Me.columnAmountCredit.AllowDBNull = false
            Me.columnAmountCredit.Caption = "Credit*"
            Me.columnAmountBalance.AllowDBNull = false
            Me.columnAmountBalance.Caption = "Balance*"
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnItemRemark3.Caption = "Remark 3"
            Me.columnAcCountryID.Caption = "Export to Country"
            Me.columnAcCountryID.MaxLength = 20
            Me.columnImportDeclarationNumber.Caption = "Import Declaration Number"
            Me.columnItemIsCapitalGoods.AllowDBNull = false
            Me.columnItemIsCapitalGoods.Caption = "Is Capital Goods"
            Me.columnItemIsCapitalGoods.MaxLength = 1
            Me.columnAcTaxID.Caption = "Tax Code"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnItemIsGSTInclusive.AllowDBNull = false
            Me.columnItemIsGSTInclusive.Caption = "Price Inclusive Tax"
            Me.columnItemIsGSTInclusive.MaxLength = 1
            Me.columnItemGSTPercent.AllowDBNull = false
            Me.columnItemGSTPercent.Caption = "Tax Percent"
            Me.columnAmountDebitInput.AllowDBNull = false
            Me.columnAmountDebitInput.Caption = "Debit"
            Me.columnAmountCreditInput.AllowDBNull = false
            Me.columnAmountCreditInput.Caption = "Credit"
            Me.columnAmountBalanceInput.AllowDBNull = false
            Me.columnAmountBalanceInput.Caption = "Balance"
            Me.columnAmountDebitWithGST.AllowDBNull = false
            Me.columnAmountDebitWithGST.Caption = "Debit (With Tax)"
            Me.columnAmountCreditWithGST.AllowDBNull = false
            Me.columnAmountCreditWithGST.Caption = "Cedit (With Tax)"
            Me.columnAmountBalanceWithGST.AllowDBNull = false
            Me.columnAmountBalanceWithGST.Caption = "Balance (With Tax)"
            Me.columnAmountDebitWithoutGST.AllowDBNull = false
            Me.columnAmountDebitWithoutGST.Caption = "Debit (Without Tax)"
            Me.columnAmountCreditWithoutGST.AllowDBNull = false
            Me.columnAmountCreditWithoutGST.Caption = "Credit (Without Tax)"
            Me.columnAmountBalanceWithoutGST.AllowDBNull = false
            Me.columnAmountBalanceWithoutGST.Caption = "Balance (Without Tax)"
            Me.columnAmountDebitGSTAmount.AllowDBNull = false
            Me.columnAmountDebitGSTAmount.Caption = "Tax Amount (Debit)"
            Me.columnAmountCreditGSTAmount.AllowDBNull = false
            Me.columnAmountCreditGSTAmount.Caption = "Tax Amount (Credit)"
            Me.columnAmountBalanceGSTAmount.AllowDBNull = false
            Me.columnAmountBalanceGSTAmount.Caption = "Tax Amount (Balance)"
            Me.columnAccountNoGST.AllowDBNull = false
            Me.columnAccountNoGST.Caption = "Account (Tax)"
            Me.columnAccountNoGST.MaxLength = 20
            Me.columnAcAccountDepartmentIDGST.AllowDBNull = false
            Me.columnAcAccountDepartmentIDGST.Caption = "Department ID (Tax)"
            Me.columnAcAccountDepartmentIDGST.MaxLength = 20
            Me.columnAcAccountJobIDGST.AllowDBNull = false
            Me.columnAcAccountJobIDGST.Caption = "Job ID (Tax)"
            Me.columnAcAccountJobIDGST.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAccountDesc.AllowDBNull = false
            Me.columnAccountDesc.Caption = "Account Description"
            Me.columnAccountDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCountryName.Caption = "Country Name"
            Me.columnAcCountryName.MaxLength = 100
            Me.columnAccountDescGST.Caption = "Account Description (Tax)"
            Me.columnAccountDescGST.MaxLength = 100
            Me.columnAmountDebitGSTAdjustmentAmount.AllowDBNull = false
            Me.columnAmountDebitGSTAdjustmentAmount.Caption = "Tax Adjustment Amount (Debit)"
            Me.columnAmountDebitGSTSystemAmount.AllowDBNull = false
            Me.columnAmountDebitGSTSystemAmount.Caption = "Tax System Amount (Debit)"
            Me.columnAmountCreditGSTAdjustmentAmount.AllowDBNull = false
            Me.columnAmountCreditGSTAdjustmentAmount.Caption = "Tax Adjustment Amount (Credit)"
            Me.columnAmountCreditGSTSystemAmount.AllowDBNull = false
            Me.columnAmountCreditGSTSystemAmount.Caption = "Tax System Amount (Credit)"
            Me.columnBankReferenceNumber.Caption = "Bank Reference Number"
            Me.columnBankReferenceNumber.MaxLength = 100
            Me.columnAccountNoDeferredGST.Caption = "Account (Deferred GST)"
            Me.columnAccountNoDeferredGST.MaxLength = 20
            Me.columnAccountDescDeferredGST.Caption = "Account Description (Deferred GST)"
            Me.columnAccountDescDeferredGST.MaxLength = 100
            Me.columnGSTBusinessName.Caption = "Tax Info - Business Name"
            Me.columnGSTBusinessRegistrationNo.Caption = "Tax Info - Business ROC/BRN"
            Me.columnGSTBussinessGSTRegistrationNo.Caption = "Tax Info - Business GST Reg No."
            Me.columnGSTImportDeclarationNo.Caption = "Tax Info - Import Declaration No."
            Me.columnGSTCountry.Caption = "Tax Info - Country"
            Me.columnGSTBillNumber.Caption = "Tax Info - Bill Number"
            Me.columnGSTBillDate.Caption = "Tax Info - Bill Date"
            Me.columnTaxType.Caption = "Tax Type"
            Me.columnTaxType.MaxLength = 20
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Cert Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemCurrencyRate.DefaultValue = CType(1D,Decimal)
            Me.columnLocalAmountDebitWithGST.AllowDBNull = false
            Me.columnLocalAmountDebitWithGST.Caption = "Local Debit (With Tax)"
            Me.columnLocalAmountDebitWithGST.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountCreditWithGST.AllowDBNull = false
            Me.columnLocalAmountCreditWithGST.Caption = "Local Cedit (With Tax)"
            Me.columnLocalAmountCreditWithGST.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountBalanceWithGST.AllowDBNull = false
            Me.columnLocalAmountBalanceWithGST.Caption = "Local Balance (With Tax)"
            Me.columnLocalAmountBalanceWithGST.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountDebitWithoutGST.AllowDBNull = false
            Me.columnLocalAmountDebitWithoutGST.Caption = "Local Debit (Without Tax)"
            Me.columnLocalAmountDebitWithoutGST.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountCreditWithoutGST.AllowDBNull = false
            Me.columnLocalAmountCreditWithoutGST.Caption = "Local Credit (Without Tax)"
            Me.columnLocalAmountCreditWithoutGST.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountBalanceWithoutGST.AllowDBNull = false
            Me.columnLocalAmountBalanceWithoutGST.Caption = "Local Balance (Without Tax)"
            Me.columnLocalAmountBalanceWithoutGST.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountDebitGSTAmount.AllowDBNull = false
            Me.columnLocalAmountDebitGSTAmount.Caption = "Local Tax Amount (Debit)"
            Me.columnLocalAmountDebitGSTAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountCreditGSTAmount.AllowDBNull = false
            Me.columnLocalAmountCreditGSTAmount.Caption = "Local Tax Amount (Credit)"
            Me.columnLocalAmountCreditGSTAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountBalanceGSTAmount.AllowDBNull = false
            Me.columnLocalAmountBalanceGSTAmount.Caption = "Local Tax Amount (Balance)"
            Me.columnLocalAmountBalanceGSTAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountDebitGSTAdjustmentAmount.AllowDBNull = false
            Me.columnLocalAmountDebitGSTAdjustmentAmount.Caption = "Local Tax Adjustment Amount (Debit)"
            Me.columnLocalAmountDebitGSTAdjustmentAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountDebitGSTSystemAmount.AllowDBNull = false
            Me.columnLocalAmountDebitGSTSystemAmount.Caption = "Local Tax System Amount (Debit)"
            Me.columnLocalAmountDebitGSTSystemAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountCreditGSTAdjustmentAmount.AllowDBNull = false
            Me.columnLocalAmountCreditGSTAdjustmentAmount.Caption = "Local Tax Adjustment Amount (Credit)"
            Me.columnLocalAmountCreditGSTAdjustmentAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountCreditGSTSystemAmount.AllowDBNull = false
            Me.columnLocalAmountCreditGSTSystemAmount.Caption = "Local Tax System Amount (Credit)"
            Me.columnLocalAmountCreditGSTSystemAmount.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountDebit.AllowDBNull = false
            Me.columnLocalAmountDebit.Caption = "Local Debit*"
            Me.columnLocalAmountDebit.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountCredit.AllowDBNull = false
            Me.columnLocalAmountCredit.Caption = "Local Credit*"
            Me.columnLocalAmountCredit.DefaultValue = CType(0D,Decimal)
            Me.columnLocalAmountBalance.AllowDBNull = false
            Me.columnLocalAmountBalance.Caption = "Local Balance*"
            Me.columnLocalAmountBalance.DefaultValue = CType(0D,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcJournalEntryDRow() As AcJournalEntryDRow
            Return CType(Me.NewRow,AcJournalEntryDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcJournalEntryDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcJournalEntryDRow)
        End Function
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21900AcJournalEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcJournalEntryDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcJournalEntryDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcJournalEntryDRow( _
                    ByVal AcJournalEntryDID As String,  _
                    ByVal AcJournalEntryMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AccountNo As String,  _
                    ByVal AmountDebit As Decimal,  _
                    ByVal AmountCredit As Decimal,  _
                    ByVal AmountBalance As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal AcCountryID As String,  _
                    ByVal ImportDeclarationNumber As String,  _
                    ByVal ItemIsCapitalGoods As String,  _
                    ByVal AcTaxID As String,  _
                    ByVal ItemIsGSTInclusive As String,  _
                    ByVal ItemGSTPercent As Decimal,  _
                    ByVal AmountDebitInput As Decimal,  _
                    ByVal AmountCreditInput As Decimal,  _
                    ByVal AmountBalanceInput As Decimal,  _
                    ByVal AmountDebitWithGST As Decimal,  _
                    ByVal AmountCreditWithGST As Decimal,  _
                    ByVal AmountBalanceWithGST As Decimal,  _
                    ByVal AmountDebitWithoutGST As Decimal,  _
                    ByVal AmountCreditWithoutGST As Decimal,  _
                    ByVal AmountBalanceWithoutGST As Decimal,  _
                    ByVal AmountDebitGSTAmount As Decimal,  _
                    ByVal AmountCreditGSTAmount As Decimal,  _
                    ByVal AmountBalanceGSTAmount As Decimal,  _
                    ByVal AccountNoGST As String,  _
                    ByVal AcAccountDepartmentIDGST As String,  _
                    ByVal AcAccountJobIDGST As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AccountDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCountryName As String,  _
                    ByVal AccountDescGST As String,  _
                    ByVal AmountDebitGSTAdjustmentAmount As Decimal,  _
                    ByVal AmountDebitGSTSystemAmount As Decimal,  _
                    ByVal AmountCreditGSTAdjustmentAmount As Decimal,  _
                    ByVal AmountCreditGSTSystemAmount As Decimal,  _
                    ByVal BankReferenceNumber As String,  _
                    ByVal AccountNoDeferredGST As String,  _
                    ByVal AccountDescDeferredGST As String,  _
                    ByVal GSTBusinessName As String,  _
                    ByVal GSTBusinessRegistrationNo As String,  _
                    ByVal GSTBussinessGSTRegistrationNo As String,  _
                    ByVal GSTImportDeclarationNo As String,  _
                    ByVal GSTCountry As String,  _
                    ByVal GSTBillNumber As String,  _
                    ByVal GSTBillDate As Date,  _
                    ByVal TaxType As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal LocalAmountDebitWithGST As Decimal,  _
                    ByVal LocalAmountCreditWithGST As Decimal,  _
                    ByVal LocalAmountBalanceWithGST As Decimal,  _
                    ByVal LocalAmountDebitWithoutGST As Decimal,  _
                    ByVal LocalAmountCreditWithoutGST As Decimal,  _
                    ByVal LocalAmountBalanceWithoutGST As Decimal,  _
                    ByVal LocalAmountDebitGSTAmount As Decimal,  _
                    ByVal LocalAmountCreditGSTAmount As Decimal,  _
                    ByVal LocalAmountBalanceGSTAmount As Decimal,  _
                    ByVal LocalAmountDebitGSTAdjustmentAmount As Decimal,  _
                    ByVal LocalAmountDebitGSTSystemAmount As Decimal,  _
                    ByVal LocalAmountCreditGSTAdjustmentAmount As Decimal,  _
                    ByVal LocalAmountCreditGSTSystemAmount As Decimal,  _
                    ByVal LocalAmountDebit As Decimal,  _
                    ByVal LocalAmountCredit As Decimal,  _
                    ByVal LocalAmountBalance As Decimal) As AcJournalEntryDRow
            Dim rowAcJournalEntryDRow As AcJournalEntryDRow = CType(Me.NewRow,AcJournalEntryDRow)
            Dim columnValuesArray() As Object = New Object() {AcJournalEntryDID, AcJournalEntryMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcLocationID, AcAccountDepartmentID, AcAccountJobID, AccountNo, AmountDebit, AmountCredit, AmountBalance, ItemRemark1, ItemRemark2, ItemRemark3, AcCountryID, ImportDeclarationNumber, ItemIsCapitalGoods, AcTaxID, ItemIsGSTInclusive, ItemGSTPercent, AmountDebitInput, AmountCreditInput, AmountBalanceInput, AmountDebitWithGST, AmountCreditWithGST, AmountBalanceWithGST, AmountDebitWithoutGST, AmountCreditWithoutGST, AmountBalanceWithoutGST, AmountDebitGSTAmount, AmountCreditGSTAmount, AmountBalanceGSTAmount, AccountNoGST, AcAccountDepartmentIDGST, AcAccountJobIDGST, CreateBy, CreateDate, EditBy, EditDate, Stamp, AccountDesc, AcAccountDepartmentDesc, AcAccountJobDesc, AcLocationDesc, AcCountryName, AccountDescGST, AmountDebitGSTAdjustmentAmount, AmountDebitGSTSystemAmount, AmountCreditGSTAdjustmentAmount, AmountCreditGSTSystemAmount, BankReferenceNumber, AccountNoDeferredGST, AccountDescDeferredGST, GSTBusinessName, GSTBusinessRegistrationNo, GSTBussinessGSTRegistrationNo, GSTImportDeclarationNo, GSTCountry, GSTBillNumber, GSTBillDate, TaxType, AcTariffID, SSTExemptionCertNumber, ItemCurrencyRate, LocalAmountDebitWithGST, LocalAmountCreditWithGST, LocalAmountBalanceWithGST, LocalAmountDebitWithoutGST, LocalAmountCreditWithoutGST, LocalAmountBalanceWithoutGST, LocalAmountDebitGSTAmount, LocalAmountCreditGSTAmount, LocalAmountBalanceGSTAmount, LocalAmountDebitGSTAdjustmentAmount, LocalAmountDebitGSTSystemAmount, LocalAmountCreditGSTAdjustmentAmount, LocalAmountCreditGSTSystemAmount, LocalAmountDebit, LocalAmountCredit, LocalAmountBalance}
            rowAcJournalEntryDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcJournalEntryDRow)
            Return rowAcJournalEntryDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcJournalEntryDID(ByVal AcJournalEntryDID As String) As AcJournalEntryDRow
            Return CType(Me.Rows.Find(New Object() {AcJournalEntryDID}),AcJournalEntryDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcJournalEntryDDataTable = CType(MyBase.Clone,AcJournalEntryDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcJournalEntryDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcJournalEntryDID = MyBase.Columns("AcJournalEntryDID")
            Me.columnAcJournalEntryMID = MyBase.Columns("AcJournalEntryMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAccountNo = MyBase.Columns("AccountNo")
            Me.columnAmountDebit = MyBase.Columns("AmountDebit")
            Me.columnAmountCredit = MyBase.Columns("AmountCredit")
            Me.columnAmountBalance = MyBase.Columns("AmountBalance")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnAcCountryID = MyBase.Columns("AcCountryID")
            Me.columnImportDeclarationNumber = MyBase.Columns("ImportDeclarationNumber")
            Me.columnItemIsCapitalGoods = MyBase.Columns("ItemIsCapitalGoods")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnItemIsGSTInclusive = MyBase.Columns("ItemIsGSTInclusive")
            Me.columnItemGSTPercent = MyBase.Columns("ItemGSTPercent")
            Me.columnAmountDebitInput = MyBase.Columns("AmountDebitInput")
            Me.columnAmountCreditInput = MyBase.Columns("AmountCreditInput")
            Me.columnAmountBalanceInput = MyBase.Columns("AmountBalanceInput")
            Me.columnAmountDebitWithGST = MyBase.Columns("AmountDebitWithGST")
            Me.columnAmountCreditWithGST = MyBase.Columns("AmountCreditWithGST")
            Me.columnAmountBalanceWithGST = MyBase.Columns("AmountBalanceWithGST")
            Me.columnAmountDebitWithoutGST = MyBase.Columns("AmountDebitWithoutGST")
            Me.columnAmountCreditWithoutGST = MyBase.Columns("AmountCreditWithoutGST")
            Me.columnAmountBalanceWithoutGST = MyBase.Columns("AmountBalanceWithoutGST")
            Me.columnAmountDebitGSTAmount = MyBase.Columns("AmountDebitGSTAmount")
            Me.columnAmountCreditGSTAmount = MyBase.Columns("AmountCreditGSTAmount")
            Me.columnAmountBalanceGSTAmount = MyBase.Columns("AmountBalanceGSTAmount")
            Me.columnAccountNoGST = MyBase.Columns("AccountNoGST")
            Me.columnAcAccountDepartmentIDGST = MyBase.Columns("AcAccountDepartmentIDGST")
            Me.columnAcAccountJobIDGST = MyBase.Columns("AcAccountJobIDGST")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAccountDesc = MyBase.Columns("AccountDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCountryName = MyBase.Columns("AcCountryName")
            Me.columnAccountDescGST = MyBase.Columns("AccountDescGST")
            Me.columnAmountDebitGSTAdjustmentAmount = MyBase.Columns("AmountDebitGSTAdjustmentAmount")
            Me.columnAmountDebitGSTSystemAmount = MyBase.Columns("AmountDebitGSTSystemAmount")
            Me.columnAmountCreditGSTAdjustmentAmount = MyBase.Columns("AmountCreditGSTAdjustmentAmount")
            Me.columnAmountCreditGSTSystemAmount = MyBase.Columns("AmountCreditGSTSystemAmount")
            Me.columnBankReferenceNumber = MyBase.Columns("BankReferenceNumber")
            Me.columnAccountNoDeferredGST = MyBase.Columns("AccountNoDeferredGST")
            Me.columnAccountDescDeferredGST = MyBase.Columns("AccountDescDeferredGST")
            Me.columnGSTBusinessName = MyBase.Columns("GSTBusinessName")
            Me.columnGSTBusinessRegistrationNo = MyBase.Columns("GSTBusinessRegistrationNo")
            Me.columnGSTBussinessGSTRegistrationNo = MyBase.Columns("GSTBussinessGSTRegistrationNo")
            Me.columnGSTImportDeclarationNo = MyBase.Columns("GSTImportDeclarationNo")
            Me.columnGSTCountry = MyBase.Columns("GSTCountry")
            Me.columnGSTBillNumber = MyBase.Columns("GSTBillNumber")
            Me.columnGSTBillDate = MyBase.Columns("GSTBillDate")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnAcTariffID = MyBase.Columns("AcTariffID")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnLocalAmountDebitWithGST = MyBase.Columns("LocalAmountDebitWithGST")
            Me.columnLocalAmountCreditWithGST = MyBase.Columns("LocalAmountCreditWithGST")
            Me.columnLocalAmountBalanceWithGST = MyBase.Columns("LocalAmountBalanceWithGST")
            Me.columnLocalAmountDebitWithoutGST = MyBase.Columns("LocalAmountDebitWithoutGST")
            Me.columnLocalAmountCreditWithoutGST = MyBase.Columns("LocalAmountCreditWithoutGST")
            Me.columnLocalAmountBalanceWithoutGST = MyBase.Columns("LocalAmountBalanceWithoutGST")
            Me.columnLocalAmountDebitGSTAmount = MyBase.Columns("LocalAmountDebitGSTAmount")
            Me.columnLocalAmountCreditGSTAmount = MyBase.Columns("LocalAmountCreditGSTAmount")
            Me.columnLocalAmountBalanceGSTAmount = MyBase.Columns("LocalAmountBalanceGSTAmount")
            Me.columnLocalAmountDebitGSTAdjustmentAmount = MyBase.Columns("LocalAmountDebitGSTAdjustmentAmount")
            Me.columnLocalAmountDebitGSTSystemAmount = MyBase.Columns("LocalAmountDebitGSTSystemAmount")
            Me.columnLocalAmountCreditGSTAdjustmentAmount = MyBase.Columns("LocalAmountCreditGSTAdjustmentAmount")
            Me.columnLocalAmountCreditGSTSystemAmount = MyBase.Columns("LocalAmountCreditGSTSystemAmount")
            Me.columnLocalAmountDebit = MyBase.Columns("LocalAmountDebit")
            Me.columnLocalAmountCredit = MyBase.Columns("LocalAmountCredit")
            Me.columnLocalAmountBalance = MyBase.Columns("LocalAmountBalance")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21900AcJournalEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcJournalEntryMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcJournalEntryMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcJournalEntryMID = New Global.System.Data.DataColumn("AcJournalEntryMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcJournalEntryMID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentTotalAmountDebit = New Global.System.Data.DataColumn("DocumentTotalAmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountDebit)
            Me.columnDocumentTotalAmountCredit = New Global.System.Data.DataColumn("DocumentTotalAmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountCredit)
            Me.columnDocumentTotalAmountBalance = New Global.System.Data.DataColumn("DocumentTotalAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountBalance)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            Me.columnIsCancel = New Global.System.Data.DataColumn("IsCancel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancel)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnIsEnableGST = New Global.System.Data.DataColumn("IsEnableGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGST)
            Me.columnDocumentTotalAmountDebitWithGST = New Global.System.Data.DataColumn("DocumentTotalAmountDebitWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountDebitWithGST)
            Me.columnDocumentTotalAmountCreditWithGST = New Global.System.Data.DataColumn("DocumentTotalAmountCreditWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountCreditWithGST)
            Me.columnDocumentTotalAmountBalanceWithGST = New Global.System.Data.DataColumn("DocumentTotalAmountBalanceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountBalanceWithGST)
            Me.columnDocumentTotalAmountDebitWithoutGST = New Global.System.Data.DataColumn("DocumentTotalAmountDebitWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountDebitWithoutGST)
            Me.columnDocumentTotalAmountCreditWithoutGST = New Global.System.Data.DataColumn("DocumentTotalAmountCreditWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountCreditWithoutGST)
            Me.columnDocumentTotalAmountBalanceWithoutGST = New Global.System.Data.DataColumn("DocumentTotalAmountBalanceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountBalanceWithoutGST)
            Me.columnDocumentTotalAmountDebitGSTAmount = New Global.System.Data.DataColumn("DocumentTotalAmountDebitGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountDebitGSTAmount)
            Me.columnDocumentTotalAmountCreditGSTAmount = New Global.System.Data.DataColumn("DocumentTotalAmountCreditGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountCreditGSTAmount)
            Me.columnDocumentTotalAmountBalanceGSTAmount = New Global.System.Data.DataColumn("DocumentTotalAmountBalanceGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountBalanceGSTAmount)
            Me.columnDocumentTotalAmountDebitGSTAdjustmentAmount = New Global.System.Data.DataColumn("DocumentTotalAmountDebitGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountDebitGSTAdjustmentAmount)
            Me.columnDocumentTotalAmountDebitGSTSystemAmount = New Global.System.Data.DataColumn("DocumentTotalAmountDebitGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountDebitGSTSystemAmount)
            Me.columnDocumentTotalAmountCreditGSTAdjustmentAmount = New Global.System.Data.DataColumn("DocumentTotalAmountCreditGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountCreditGSTAdjustmentAmount)
            Me.columnDocumentTotalAmountCreditGSTSystemAmount = New Global.System.Data.DataColumn("DocumentTotalAmountCreditGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalAmountCreditGSTSystemAmount)
            Me.columnIsDeferredGST = New Global.System.Data.DataColumn("IsDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeferredGST)
            Me.columnGSTDocumentDate = New Global.System.Data.DataColumn("GSTDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDocumentDate)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDocumentLocalTotalAmountDebit = New Global.System.Data.DataColumn("DocumentLocalTotalAmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountDebit)
            Me.columnDocumentLocalTotalAmountCredit = New Global.System.Data.DataColumn("DocumentLocalTotalAmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountCredit)
            Me.columnDocumentLocalTotalAmountBalance = New Global.System.Data.DataColumn("DocumentLocalTotalAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountBalance)
            Me.columnDocumentLocalTotalAmountDebitWithGST = New Global.System.Data.DataColumn("DocumentLocalTotalAmountDebitWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountDebitWithGST)
            Me.columnDocumentLocalTotalAmountCreditWithGST = New Global.System.Data.DataColumn("DocumentLocalTotalAmountCreditWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountCreditWithGST)
            Me.columnDocumentLocalTotalAmountBalanceWithGST = New Global.System.Data.DataColumn("DocumentLocalTotalAmountBalanceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountBalanceWithGST)
            Me.columnDocumentLocalTotalAmountDebitWithoutGST = New Global.System.Data.DataColumn("DocumentLocalTotalAmountDebitWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountDebitWithoutGST)
            Me.columnDocumentLocalTotalAmountCreditWithoutGST = New Global.System.Data.DataColumn("DocumentLocalTotalAmountCreditWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountCreditWithoutGST)
            Me.columnDocumentLocalTotalAmountBalanceWithoutGST = New Global.System.Data.DataColumn("DocumentLocalTotalAmountBalanceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountBalanceWithoutGST)
            Me.columnDocumentLocalTotalAmountDebitGSTAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountDebitGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountDebitGSTAmount)
            Me.columnDocumentLocalTotalAmountCreditGSTAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountCreditGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountCreditGSTAmount)
            Me.columnDocumentLocalTotalAmountBalanceGSTAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountBalanceGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountBalanceGSTAmount)
            Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountDebitGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount)
            Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountDebitGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount)
            Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountCreditGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount)
            Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount = New Global.System.Data.DataColumn("DocumentLocalTotalAmountCreditGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcJournalEntryMID}, true))
            Me.columnAcJournalEntryMID.AllowDBNull = false
            Me.columnAcJournalEntryMID.Unique = true
            Me.columnAcJournalEntryMID.Caption = "Document Number"
            Me.columnAcJournalEntryMID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDocumentTotalAmountDebit.AllowDBNull = false
            Me.columnDocumentTotalAmountDebit.Caption = "Total Debit"
            Me.columnDocumentTotalAmountCredit.AllowDBNull = false
            Me.columnDocumentTotalAmountCredit.Caption = "Total Credit"
            Me.columnDocumentTotalAmountBalance.AllowDBNull = false
            Me.columnDocumentTotalAmountBalance.Caption = "Total Balance"
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Note"
            Me.columnIsCancel.AllowDBNull = false
            Me.columnIsCancel.Caption = "Is Cancelled"
            Me.columnIsCancel.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnIsEnableGST.AllowDBNull = false
            Me.columnIsEnableGST.MaxLength = 1
            Me.columnDocumentTotalAmountDebitWithGST.AllowDBNull = false
            Me.columnDocumentTotalAmountDebitWithGST.Caption = "Total Debit (With Tax)"
            Me.columnDocumentTotalAmountCreditWithGST.AllowDBNull = false
            Me.columnDocumentTotalAmountCreditWithGST.Caption = "Total Credit (With Tax)"
            Me.columnDocumentTotalAmountBalanceWithGST.AllowDBNull = false
            Me.columnDocumentTotalAmountBalanceWithGST.Caption = "Total Balance (With Tax)"
            Me.columnDocumentTotalAmountDebitWithoutGST.AllowDBNull = false
            Me.columnDocumentTotalAmountDebitWithoutGST.Caption = "Total Debit (Without Tax)"
            Me.columnDocumentTotalAmountCreditWithoutGST.AllowDBNull = false
            Me.columnDocumentTotalAmountCreditWithoutGST.Caption = "Total Credit (Without Tax)"
            Me.columnDocumentTotalAmountBalanceWithoutGST.AllowDBNull = false
            Me.columnDocumentTotalAmountBalanceWithoutGST.Caption = "Total Balance (Without Tax)"
            Me.columnDocumentTotalAmountDebitGSTAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountDebitGSTAmount.Caption = "Total Tax (Debit)"
            Me.columnDocumentTotalAmountCreditGSTAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountCreditGSTAmount.Caption = "Total Tax (Credit)"
            Me.columnDocumentTotalAmountBalanceGSTAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountBalanceGSTAmount.Caption = "Total Tax (Balance)"
            Me.columnDocumentTotalAmountDebitGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountDebitGSTAdjustmentAmount.Caption = "Total Tax Adjustment (Debit)"
            Me.columnDocumentTotalAmountDebitGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountDebitGSTSystemAmount.Caption = "Total Tax System Amount (Debit)"
            Me.columnDocumentTotalAmountCreditGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountCreditGSTAdjustmentAmount.Caption = "Total Tax Adjustment (Credit)"
            Me.columnDocumentTotalAmountCreditGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentTotalAmountCreditGSTSystemAmount.Caption = "Total Tax System Amount (Credit)"
            Me.columnIsDeferredGST.AllowDBNull = false
            Me.columnIsDeferredGST.Caption = "Is Deferred GST"
            Me.columnGSTDocumentDate.AllowDBNull = false
            Me.columnGSTDocumentDate.Caption = "GST Date"
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Is Enable SLT"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Is Enable SVT"
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnCurrencyRate.Caption = "Currency Rate"
            Me.columnCurrencyRate.DefaultValue = CType(1,Decimal)
            Me.columnDocumentLocalTotalAmountDebit.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountDebit.Caption = "Local Total Debit"
            Me.columnDocumentLocalTotalAmountDebit.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountCredit.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountCredit.Caption = "Local Total Credit"
            Me.columnDocumentLocalTotalAmountCredit.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountBalance.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountBalance.Caption = "Local Total Balance"
            Me.columnDocumentLocalTotalAmountBalance.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountDebitWithGST.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountDebitWithGST.Caption = "Local Total Debit (With Tax)"
            Me.columnDocumentLocalTotalAmountDebitWithGST.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountCreditWithGST.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountCreditWithGST.Caption = "Local Total Credit (With Tax)"
            Me.columnDocumentLocalTotalAmountCreditWithGST.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountBalanceWithGST.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountBalanceWithGST.Caption = "Local Total Balance (With Tax)"
            Me.columnDocumentLocalTotalAmountBalanceWithGST.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountDebitWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountDebitWithoutGST.Caption = "Local Total Debit (Without Tax)"
            Me.columnDocumentLocalTotalAmountDebitWithoutGST.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountCreditWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountCreditWithoutGST.Caption = "Local Total Credit (Without Tax)"
            Me.columnDocumentLocalTotalAmountCreditWithoutGST.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountBalanceWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountBalanceWithoutGST.Caption = "Local Total Balance (Without Tax)"
            Me.columnDocumentLocalTotalAmountBalanceWithoutGST.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountDebitGSTAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountDebitGSTAmount.Caption = "Local Total Tax (Debit)"
            Me.columnDocumentLocalTotalAmountDebitGSTAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountCreditGSTAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountCreditGSTAmount.Caption = "Local Total Tax (Credit)"
            Me.columnDocumentLocalTotalAmountCreditGSTAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountBalanceGSTAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountBalanceGSTAmount.Caption = "Local Total Tax (Balance)"
            Me.columnDocumentLocalTotalAmountBalanceGSTAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount.Caption = "Local Total Tax Adjustment (Debit)"
            Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount.Caption = "Local Total Tax System Amount (Debit)"
            Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount.Caption = "Local Total Tax Adjustment (Credit)"
            Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount.Caption = "Local Total Tax System Amount (Credit)"
            Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcJournalEntryMRow() As AcJournalEntryMRow
            Return CType(Me.NewRow,AcJournalEntryMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcJournalEntryMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcJournalEntryMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcJournalEntryMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcJournalEntryMRowChanged(Me, New AcJournalEntryMRowChangeEvent(CType(e.Row,AcJournalEntryMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcJournalEntryMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcJournalEntryMRowChanging(Me, New AcJournalEntryMRowChangeEvent(CType(e.Row,AcJournalEntryMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcJournalEntryMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcJournalEntryMRowDeleted(Me, New AcJournalEntryMRowChangeEvent(CType(e.Row,AcJournalEntryMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcJournalEntryMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcJournalEntryMRowDeleting(Me, New AcJournalEntryMRowChangeEvent(CType(e.Row,AcJournalEntryMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcJournalEntryMRow(ByVal row As AcJournalEntryMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

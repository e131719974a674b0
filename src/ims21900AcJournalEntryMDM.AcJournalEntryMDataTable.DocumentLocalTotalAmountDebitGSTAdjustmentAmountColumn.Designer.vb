Option Strict Off
Option Explicit On

Partial Public Class ims21900AcJournalEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcJournalEntryMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcJournalEntryMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalTotalAmountDebitGSTAdjustmentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalTotalAmountDebitGSTSystemAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalTotalAmountCreditGSTAdjustmentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalTotalAmountCreditGSTSystemAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcJournalEntryMRow
            Get
                Return CType(Me.Rows(index),AcJournalEntryMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcJournalEntryMRowChanging As AcJournalEntryMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcJournalEntryMRowChanged As AcJournalEntryMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcJournalEntryMRowDeleting As AcJournalEntryMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcJournalEntryMRowDeleted As AcJournalEntryMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcJournalEntryMRow(ByVal row As AcJournalEntryMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcJournalEntryMRow(ByVal AcJournalEntryMID As String, ByVal AcLocationID As String, ByVal DocumentDate As Date, ByVal DocumentTotalAmountDebit As Decimal, ByVal DocumentTotalAmountCredit As Decimal, ByVal DocumentTotalAmountBalance As Decimal, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String, ByVal DocumentNote As String, ByVal IsCancel As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcLocationDesc As String, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal IsEnableGST As String, ByVal DocumentTotalAmountDebitWithGST As Decimal, ByVal DocumentTotalAmountCreditWithGST As Decimal, ByVal DocumentTotalAmountBalanceWithGST As Decimal, ByVal DocumentTotalAmountDebitWithoutGST As Decimal, ByVal DocumentTotalAmountCreditWithoutGST As Decimal, ByVal DocumentTotalAmountBalanceWithoutGST As Decimal, ByVal DocumentTotalAmountDebitGSTAmount As Decimal, ByVal DocumentTotalAmountCreditGSTAmount As Decimal, ByVal DocumentTotalAmountBalanceGSTAmount As Decimal, ByVal DocumentTotalAmountDebitGSTAdjustmentAmount As Decimal, ByVal DocumentTotalAmountDebitGSTSystemAmount As Decimal, ByVal DocumentTotalAmountCreditGSTAdjustmentAmount As Decimal, ByVal DocumentTotalAmountCreditGSTSystemAmount As Decimal, ByVal IsDeferredGST As String, ByVal GSTDocumentDate As Date, ByVal IsEnableSLT As String, ByVal IsEnableSVT As String, ByVal AcCurrencyID As String, ByVal CurrencyRate As Decimal, ByVal DocumentLocalTotalAmountDebit As Decimal, ByVal DocumentLocalTotalAmountCredit As Decimal, ByVal DocumentLocalTotalAmountBalance As Decimal, ByVal DocumentLocalTotalAmountDebitWithGST As Decimal, ByVal DocumentLocalTotalAmountCreditWithGST As Decimal, ByVal DocumentLocalTotalAmountBalanceWithGST As Decimal, ByVal DocumentLocalTotalAmountDebitWithoutGST As Decimal, ByVal DocumentLocalTotalAmountCreditWithoutGST As Decimal, ByVal DocumentLocalTotalAmountBalanceWithoutGST As Decimal, ByVal DocumentLocalTotalAmountDebitGSTAmount As Decimal, ByVal DocumentLocalTotalAmountCreditGSTAmount As Decimal, ByVal DocumentLocalTotalAmountBalanceGSTAmount As Decimal, ByVal DocumentLocalTotalAmountDebitGSTAdjustmentAmount As Decimal, ByVal DocumentLocalTotalAmountDebitGSTSystemAmount As Decimal, ByVal DocumentLocalTotalAmountCreditGSTAdjustmentAmount As Decimal, ByVal DocumentLocalTotalAmountCreditGSTSystemAmount As Decimal) As AcJournalEntryMRow
            Dim rowAcJournalEntryMRow As AcJournalEntryMRow = CType(Me.NewRow,AcJournalEntryMRow)
            Dim columnValuesArray() As Object = New Object() {AcJournalEntryMID, AcLocationID, DocumentDate, DocumentTotalAmountDebit, DocumentTotalAmountCredit, DocumentTotalAmountBalance, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc, AcCompanyID, AcCompanyName, IsEnableGST, DocumentTotalAmountDebitWithGST, DocumentTotalAmountCreditWithGST, DocumentTotalAmountBalanceWithGST, DocumentTotalAmountDebitWithoutGST, DocumentTotalAmountCreditWithoutGST, DocumentTotalAmountBalanceWithoutGST, DocumentTotalAmountDebitGSTAmount, DocumentTotalAmountCreditGSTAmount, DocumentTotalAmountBalanceGSTAmount, DocumentTotalAmountDebitGSTAdjustmentAmount, DocumentTotalAmountDebitGSTSystemAmount, DocumentTotalAmountCreditGSTAdjustmentAmount, DocumentTotalAmountCreditGSTSystemAmount, IsDeferredGST, GSTDocumentDate, IsEnableSLT, IsEnableSVT, AcCurrencyID, CurrencyRate, DocumentLocalTotalAmountDebit, DocumentLocalTotalAmountCredit, DocumentLocalTotalAmountBalance, DocumentLocalTotalAmountDebitWithGST, DocumentLocalTotalAmountCreditWithGST, DocumentLocalTotalAmountBalanceWithGST, DocumentLocalTotalAmountDebitWithoutGST, DocumentLocalTotalAmountCreditWithoutGST, DocumentLocalTotalAmountBalanceWithoutGST, DocumentLocalTotalAmountDebitGSTAmount, DocumentLocalTotalAmountCreditGSTAmount, DocumentLocalTotalAmountBalanceGSTAmount, DocumentLocalTotalAmountDebitGSTAdjustmentAmount, DocumentLocalTotalAmountDebitGSTSystemAmount, DocumentLocalTotalAmountCreditGSTAdjustmentAmount, DocumentLocalTotalAmountCreditGSTSystemAmount}
            rowAcJournalEntryMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcJournalEntryMRow)
            Return rowAcJournalEntryMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcJournalEntryMID(ByVal AcJournalEntryMID As String) As AcJournalEntryMRow
            Return CType(Me.Rows.Find(New Object() {AcJournalEntryMID}),AcJournalEntryMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcJournalEntryMDataTable = CType(MyBase.Clone,AcJournalEntryMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcJournalEntryMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcJournalEntryMID = MyBase.Columns("AcJournalEntryMID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentTotalAmountDebit = MyBase.Columns("DocumentTotalAmountDebit")
            Me.columnDocumentTotalAmountCredit = MyBase.Columns("DocumentTotalAmountCredit")
            Me.columnDocumentTotalAmountBalance = MyBase.Columns("DocumentTotalAmountBalance")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnIsEnableGST = MyBase.Columns("IsEnableGST")
            Me.columnDocumentTotalAmountDebitWithGST = MyBase.Columns("DocumentTotalAmountDebitWithGST")
            Me.columnDocumentTotalAmountCreditWithGST = MyBase.Columns("DocumentTotalAmountCreditWithGST")
            Me.columnDocumentTotalAmountBalanceWithGST = MyBase.Columns("DocumentTotalAmountBalanceWithGST")
            Me.columnDocumentTotalAmountDebitWithoutGST = MyBase.Columns("DocumentTotalAmountDebitWithoutGST")
            Me.columnDocumentTotalAmountCreditWithoutGST = MyBase.Columns("DocumentTotalAmountCreditWithoutGST")
            Me.columnDocumentTotalAmountBalanceWithoutGST = MyBase.Columns("DocumentTotalAmountBalanceWithoutGST")
            Me.columnDocumentTotalAmountDebitGSTAmount = MyBase.Columns("DocumentTotalAmountDebitGSTAmount")
            Me.columnDocumentTotalAmountCreditGSTAmount = MyBase.Columns("DocumentTotalAmountCreditGSTAmount")
            Me.columnDocumentTotalAmountBalanceGSTAmount = MyBase.Columns("DocumentTotalAmountBalanceGSTAmount")
            Me.columnDocumentTotalAmountDebitGSTAdjustmentAmount = MyBase.Columns("DocumentTotalAmountDebitGSTAdjustmentAmount")
            Me.columnDocumentTotalAmountDebitGSTSystemAmount = MyBase.Columns("DocumentTotalAmountDebitGSTSystemAmount")
            Me.columnDocumentTotalAmountCreditGSTAdjustmentAmount = MyBase.Columns("DocumentTotalAmountCreditGSTAdjustmentAmount")
            Me.columnDocumentTotalAmountCreditGSTSystemAmount = MyBase.Columns("DocumentTotalAmountCreditGSTSystemAmount")
            Me.columnIsDeferredGST = MyBase.Columns("IsDeferredGST")
            Me.columnGSTDocumentDate = MyBase.Columns("GSTDocumentDate")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnDocumentLocalTotalAmountDebit = MyBase.Columns("DocumentLocalTotalAmountDebit")
            Me.columnDocumentLocalTotalAmountCredit = MyBase.Columns("DocumentLocalTotalAmountCredit")
            Me.columnDocumentLocalTotalAmountBalance = MyBase.Columns("DocumentLocalTotalAmountBalance")
            Me.columnDocumentLocalTotalAmountDebitWithGST = MyBase.Columns("DocumentLocalTotalAmountDebitWithGST")
            Me.columnDocumentLocalTotalAmountCreditWithGST = MyBase.Columns("DocumentLocalTotalAmountCreditWithGST")
            Me.columnDocumentLocalTotalAmountBalanceWithGST = MyBase.Columns("DocumentLocalTotalAmountBalanceWithGST")
            Me.columnDocumentLocalTotalAmountDebitWithoutGST = MyBase.Columns("DocumentLocalTotalAmountDebitWithoutGST")
            Me.columnDocumentLocalTotalAmountCreditWithoutGST = MyBase.Columns("DocumentLocalTotalAmountCreditWithoutGST")
            Me.columnDocumentLocalTotalAmountBalanceWithoutGST = MyBase.Columns("DocumentLocalTotalAmountBalanceWithoutGST")
            Me.columnDocumentLocalTotalAmountDebitGSTAmount = MyBase.Columns("DocumentLocalTotalAmountDebitGSTAmount")
            Me.columnDocumentLocalTotalAmountCreditGSTAmount = MyBase.Columns("DocumentLocalTotalAmountCreditGSTAmount")
            Me.columnDocumentLocalTotalAmountBalanceGSTAmount = MyBase.Columns("DocumentLocalTotalAmountBalanceGSTAmount")
            Me.columnDocumentLocalTotalAmountDebitGSTAdjustmentAmount = MyBase.Columns("DocumentLocalTotalAmountDebitGSTAdjustmentAmount")
            Me.columnDocumentLocalTotalAmountDebitGSTSystemAmount = MyBase.Columns("DocumentLocalTotalAmountDebitGSTSystemAmount")
            Me.columnDocumentLocalTotalAmountCreditGSTAdjustmentAmount = MyBase.Columns("DocumentLocalTotalAmountCreditGSTAdjustmentAmount")
            Me.columnDocumentLocalTotalAmountCreditGSTSystemAmount = MyBase.Columns("DocumentLocalTotalAmountCreditGSTSystemAmount")
        End Sub
        
    End Class
    
End Class

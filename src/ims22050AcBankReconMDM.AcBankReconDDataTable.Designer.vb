Option Strict Off
Option Explicit On

Partial Public Class ims22050AcBankReconMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcBankReconDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcBankReconDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDesc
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
        Public ReadOnly Property AcAccountJobDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcBankReconDRow
            Get
                Return CType(Me.Rows(index),AcBankReconDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcBankReconDRow(ByVal row As AcBankReconDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcBankReconDRow( _
                    ByVal AcBankReconDID As String,  _
                    ByVal AcBankReconMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AccountNo As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentSource As String,  _
                    ByVal DocumentType As String,  _
                    ByVal DocumentNumber As String,  _
                    ByVal DocumentCardID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal YearMonthID As Integer,  _
                    ByVal AmountDebit As Decimal,  _
                    ByVal AmountCredit As Decimal,  _
                    ByVal AmountBalance As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal LocalAmountDebit As Decimal,  _
                    ByVal LocalAmountCredit As Decimal,  _
                    ByVal LocalAmountBalance As Decimal,  _
                    ByVal TransactionItemNo As Integer,  _
                    ByVal TransactionID As String,  _
                    ByVal IsCleared As String,  _
                    ByVal DocumentCardName As String,  _
                    ByVal ReconcileDate As Date,  _
                    ByVal BankReferenceNumber As String,  _
                    ByVal RecordSource As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AccountDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String) As AcBankReconDRow
            Dim rowAcBankReconDRow As AcBankReconDRow = CType(Me.NewRow,AcBankReconDRow)
            Dim columnValuesArray() As Object = New Object() {AcBankReconDID, AcBankReconMID, ItemNo, ItemDisplaySeq, AcCompanyID, AccountNo, AcAccountDepartmentID, AcAccountJobID, AcLocationID, DocumentSource, DocumentType, DocumentNumber, DocumentCardID, DocumentDate, YearMonthID, AmountDebit, AmountCredit, AmountBalance, AcCurrencyID, CurrencyRate, LocalAmountDebit, LocalAmountCredit, LocalAmountBalance, TransactionItemNo, TransactionID, IsCleared, DocumentCardName, ReconcileDate, BankReferenceNumber, RecordSource, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, AccountDesc, AcLocationDesc, AcAccountJobDesc, AcAccountDepartmentDesc}
            rowAcBankReconDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcBankReconDRow)
            Return rowAcBankReconDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcBankReconDID(ByVal AcBankReconDID As String) As AcBankReconDRow
            Return CType(Me.Rows.Find(New Object() {AcBankReconDID}),AcBankReconDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcBankReconDDataTable = CType(MyBase.Clone,AcBankReconDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcBankReconDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcBankReconDID = MyBase.Columns("AcBankReconDID")
            Me.columnAcBankReconMID = MyBase.Columns("AcBankReconMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAccountNo = MyBase.Columns("AccountNo")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentSource = MyBase.Columns("DocumentSource")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnDocumentNumber = MyBase.Columns("DocumentNumber")
            Me.columnDocumentCardID = MyBase.Columns("DocumentCardID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnAmountDebit = MyBase.Columns("AmountDebit")
            Me.columnAmountCredit = MyBase.Columns("AmountCredit")
            Me.columnAmountBalance = MyBase.Columns("AmountBalance")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnLocalAmountDebit = MyBase.Columns("LocalAmountDebit")
            Me.columnLocalAmountCredit = MyBase.Columns("LocalAmountCredit")
            Me.columnLocalAmountBalance = MyBase.Columns("LocalAmountBalance")
            Me.columnTransactionItemNo = MyBase.Columns("TransactionItemNo")
            Me.columnTransactionID = MyBase.Columns("TransactionID")
            Me.columnIsCleared = MyBase.Columns("IsCleared")
            Me.columnDocumentCardName = MyBase.Columns("DocumentCardName")
            Me.columnReconcileDate = MyBase.Columns("ReconcileDate")
            Me.columnBankReferenceNumber = MyBase.Columns("BankReferenceNumber")
            Me.columnRecordSource = MyBase.Columns("RecordSource")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAccountDesc = MyBase.Columns("AccountDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcBankReconDID = New Global.System.Data.DataColumn("AcBankReconDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBankReconDID)
            Me.columnAcBankReconMID = New Global.System.Data.DataColumn("AcBankReconMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBankReconMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAccountNo = New Global.System.Data.DataColumn("AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNo)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentSource = New Global.System.Data.DataColumn("DocumentSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentSource)
            Me.columnDocumentType = New Global.System.Data.DataColumn("DocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentType)
            Me.columnDocumentNumber = New Global.System.Data.DataColumn("DocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNumber)
            Me.columnDocumentCardID = New Global.System.Data.DataColumn("DocumentCardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCardID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnYearMonthID = New Global.System.Data.DataColumn("YearMonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMonthID)
            Me.columnAmountDebit = New Global.System.Data.DataColumn("AmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebit)
            Me.columnAmountCredit = New Global.System.Data.DataColumn("AmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCredit)
            Me.columnAmountBalance = New Global.System.Data.DataColumn("AmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalance)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnLocalAmountDebit = New Global.System.Data.DataColumn("LocalAmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebit)
            Me.columnLocalAmountCredit = New Global.System.Data.DataColumn("LocalAmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCredit)
            Me.columnLocalAmountBalance = New Global.System.Data.DataColumn("LocalAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountBalance)
            Me.columnTransactionItemNo = New Global.System.Data.DataColumn("TransactionItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionItemNo)
            Me.columnTransactionID = New Global.System.Data.DataColumn("TransactionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionID)
            Me.columnIsCleared = New Global.System.Data.DataColumn("IsCleared", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCleared)
            Me.columnDocumentCardName = New Global.System.Data.DataColumn("DocumentCardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCardName)
            Me.columnReconcileDate = New Global.System.Data.DataColumn("ReconcileDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReconcileDate)
            Me.columnBankReferenceNumber = New Global.System.Data.DataColumn("BankReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankReferenceNumber)
            Me.columnRecordSource = New Global.System.Data.DataColumn("RecordSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordSource)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcBankReconD", New Global.System.Data.DataColumn() {Me.columnAcBankReconDID}, true))
            Me.columnAcBankReconDID.AllowDBNull = false
            Me.columnAcBankReconDID.Unique = true
            Me.columnAcBankReconDID.Caption = "Record ID"
            Me.columnAcBankReconDID.MaxLength = 40
            Me.columnAcBankReconMID.AllowDBNull = false
            Me.columnAcBankReconMID.Caption = "Reconciliation Number"
            Me.columnAcBankReconMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAccountNo.AllowDBNull = false
            Me.columnAccountNo.Caption = "Account Number"
            Me.columnAccountNo.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentSource.AllowDBNull = false
            Me.columnDocumentSource.Caption = "Document Source"
            Me.columnDocumentSource.MaxLength = 20
            Me.columnDocumentType.AllowDBNull = false
            Me.columnDocumentType.Caption = "Document Type"
            Me.columnDocumentType.MaxLength = 20
            Me.columnDocumentNumber.AllowDBNull = false
            Me.columnDocumentNumber.Caption = "Document Number"
            Me.columnDocumentNumber.MaxLength = 20
            Me.columnDocumentCardID.AllowDBNull = false
            Me.columnDocumentCardID.Caption = "Supplier/Customer ID"
            Me.columnDocumentCardID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnYearMonthID.AllowDBNull = false
            Me.columnYearMonthID.Caption = "Year Month ID"
            Me.columnAmountDebit.AllowDBNull = false
            Me.columnAmountDebit.Caption = "Debit Amount"
            Me.columnAmountCredit.AllowDBNull = false
            Me.columnAmountCredit.Caption = "Credit Amount"
            Me.columnAmountBalance.AllowDBNull = false
            Me.columnAmountBalance.Caption = "Balance Amount"
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnCurrencyRate.Caption = "Currency Rate"
            Me.columnLocalAmountDebit.AllowDBNull = false
            Me.columnLocalAmountDebit.Caption = "Local Debit Amount"
            Me.columnLocalAmountCredit.AllowDBNull = false
            Me.columnLocalAmountCredit.Caption = "Local Credit Amount"
            Me.columnLocalAmountBalance.AllowDBNull = false
            Me.columnLocalAmountBalance.Caption = "Local Balance Amount"
            Me.columnTransactionItemNo.AllowDBNull = false
            Me.columnTransactionItemNo.Caption = "Transaction Item Number"
            Me.columnTransactionID.AllowDBNull = false
            Me.columnTransactionID.Caption = "Transaction ID"
            Me.columnTransactionID.MaxLength = 40
            Me.columnIsCleared.AllowDBNull = false
            Me.columnIsCleared.Caption = "Is Cleared"
            Me.columnIsCleared.MaxLength = 1
            Me.columnDocumentCardName.AllowDBNull = false
            Me.columnDocumentCardName.Caption = "Supplier/Customer Name"
            Me.columnDocumentCardName.MaxLength = 100
            Me.columnReconcileDate.Caption = "Reconciled Date"
            Me.columnBankReferenceNumber.Caption = "Bank Reference Number"
            Me.columnBankReferenceNumber.MaxLength = 100
            Me.columnRecordSource.AllowDBNull = false
            Me.columnRecordSource.Caption = "Record Source"
            Me.columnRecordSource.MaxLength = 20
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAccountDesc.Caption = "Account Description"
            Me.columnAccountDesc.MaxLength = 100
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcBankReconDRow() As AcBankReconDRow
            Return CType(Me.NewRow,AcBankReconDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcBankReconDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcBankReconDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcBankReconDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcBankReconDRowChanged(Me, New AcBankReconDRowChangeEvent(CType(e.Row,AcBankReconDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentPayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPaymentPayRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankApprovalAcUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankApprovalAcUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankApprovalAcUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankApprovalAcUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JomPayRef1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJomPayRef1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JomPayRef2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJomPayRef2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupPaymentPayRow
            Get
                Return CType(Me.Rows(index),AcSupPaymentPayRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPaymentPayRow(ByVal row As AcSupPaymentPayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPaymentPayRow(ByVal AcSupPaymentPayID As String, ByVal AcSupPaymentMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcBillPaymentMethodID As String, ByVal ItemReferenceNumber As String, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal ItemCurrencyRate As Decimal, ByVal ItemBankCharge As Decimal, ByVal ItemPaymentAmount As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal AcLocationID As String, ByVal AcLocationDesc As String, ByVal AccountNoPayment As String, ByVal AccountNoBankCharge As String, ByVal AccountDescPayment As String, ByVal AccountDescBankCharge As String, ByVal AcAccountJobID As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AcBillPaymentMethodDesc As String, ByVal AcBillPaymentTypeID As String, ByVal AcBillPaymentTypeDesc As String, ByVal IsForceReferenceNumber As String, ByVal ItemBankChargeInput As Decimal, ByVal AcTaxIDBankCharge As String, ByVal ItemBankChargeIsGSTInclusive As String, ByVal ItemBankChargeGSTPercent As Decimal, ByVal ItemBankChargeWithoutGST As Decimal, ByVal ItemBankChargeWithGST As Decimal, ByVal ItemBankChargeGSTAmount As Decimal, ByVal AccountNoGSTBankCharge As String, ByVal AccountDescGSTBankCharge As String, ByVal IsPaymentVoid As String, ByVal PaymentDate As Date, ByVal PaymentVoidDate As Date, ByVal MatchIsActive As String, ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchItemNo As Integer, ByVal ItemLocalPaymentAmount As Decimal, ByVal ItemCurrencyPaymentAmount As Decimal, ByVal AcCurrencyID As String, ByVal BankApprovalStatus As String, ByVal BankApprovalRemark As String, ByVal BankApprovalDocumentNumber As String, ByVal BankApprovalDate As Date, ByVal BankApprovalDateTime As Date, ByVal BankApprovalAcUserID As String, ByVal BankApprovalAcUserName As String, ByVal JomPayRef1 As String, ByVal JomPayRef2 As String) As AcSupPaymentPayRow
            Dim rowAcSupPaymentPayRow As AcSupPaymentPayRow = CType(Me.NewRow,AcSupPaymentPayRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPaymentPayID, AcSupPaymentMID, ItemNo, ItemDisplaySeq, AcBillPaymentMethodID, ItemReferenceNumber, ItemRemark1, ItemRemark2, ItemCurrencyRate, ItemBankCharge, ItemPaymentAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcCompanyName, AcLocationID, AcLocationDesc, AccountNoPayment, AccountNoBankCharge, AccountDescPayment, AccountDescBankCharge, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcBillPaymentMethodDesc, AcBillPaymentTypeID, AcBillPaymentTypeDesc, IsForceReferenceNumber, ItemBankChargeInput, AcTaxIDBankCharge, ItemBankChargeIsGSTInclusive, ItemBankChargeGSTPercent, ItemBankChargeWithoutGST, ItemBankChargeWithGST, ItemBankChargeGSTAmount, AccountNoGSTBankCharge, AccountDescGSTBankCharge, IsPaymentVoid, PaymentDate, PaymentVoidDate, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, ItemLocalPaymentAmount, ItemCurrencyPaymentAmount, AcCurrencyID, BankApprovalStatus, BankApprovalRemark, BankApprovalDocumentNumber, BankApprovalDate, BankApprovalDateTime, BankApprovalAcUserID, BankApprovalAcUserName, JomPayRef1, JomPayRef2}
            rowAcSupPaymentPayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPaymentPayRow)
            Return rowAcSupPaymentPayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPaymentPayID(ByVal AcSupPaymentPayID As String) As AcSupPaymentPayRow
            Return CType(Me.Rows.Find(New Object() {AcSupPaymentPayID}),AcSupPaymentPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupPaymentPayDataTable = CType(MyBase.Clone,AcSupPaymentPayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPaymentPayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPaymentPayID = MyBase.Columns("AcSupPaymentPayID")
            Me.columnAcSupPaymentMID = MyBase.Columns("AcSupPaymentMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcBillPaymentMethodID = MyBase.Columns("AcBillPaymentMethodID")
            Me.columnItemReferenceNumber = MyBase.Columns("ItemReferenceNumber")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemBankCharge = MyBase.Columns("ItemBankCharge")
            Me.columnItemPaymentAmount = MyBase.Columns("ItemPaymentAmount")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAccountNoPayment = MyBase.Columns("AccountNoPayment")
            Me.columnAccountNoBankCharge = MyBase.Columns("AccountNoBankCharge")
            Me.columnAccountDescPayment = MyBase.Columns("AccountDescPayment")
            Me.columnAccountDescBankCharge = MyBase.Columns("AccountDescBankCharge")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcBillPaymentMethodDesc = MyBase.Columns("AcBillPaymentMethodDesc")
            Me.columnAcBillPaymentTypeID = MyBase.Columns("AcBillPaymentTypeID")
            Me.columnAcBillPaymentTypeDesc = MyBase.Columns("AcBillPaymentTypeDesc")
            Me.columnIsForceReferenceNumber = MyBase.Columns("IsForceReferenceNumber")
            Me.columnItemBankChargeInput = MyBase.Columns("ItemBankChargeInput")
            Me.columnAcTaxIDBankCharge = MyBase.Columns("AcTaxIDBankCharge")
            Me.columnItemBankChargeIsGSTInclusive = MyBase.Columns("ItemBankChargeIsGSTInclusive")
            Me.columnItemBankChargeGSTPercent = MyBase.Columns("ItemBankChargeGSTPercent")
            Me.columnItemBankChargeWithoutGST = MyBase.Columns("ItemBankChargeWithoutGST")
            Me.columnItemBankChargeWithGST = MyBase.Columns("ItemBankChargeWithGST")
            Me.columnItemBankChargeGSTAmount = MyBase.Columns("ItemBankChargeGSTAmount")
            Me.columnAccountNoGSTBankCharge = MyBase.Columns("AccountNoGSTBankCharge")
            Me.columnAccountDescGSTBankCharge = MyBase.Columns("AccountDescGSTBankCharge")
            Me.columnIsPaymentVoid = MyBase.Columns("IsPaymentVoid")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnPaymentVoidDate = MyBase.Columns("PaymentVoidDate")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnItemLocalPaymentAmount = MyBase.Columns("ItemLocalPaymentAmount")
            Me.columnItemCurrencyPaymentAmount = MyBase.Columns("ItemCurrencyPaymentAmount")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnBankApprovalStatus = MyBase.Columns("BankApprovalStatus")
            Me.columnBankApprovalRemark = MyBase.Columns("BankApprovalRemark")
            Me.columnBankApprovalDocumentNumber = MyBase.Columns("BankApprovalDocumentNumber")
            Me.columnBankApprovalDate = MyBase.Columns("BankApprovalDate")
            Me.columnBankApprovalDateTime = MyBase.Columns("BankApprovalDateTime")
            Me.columnBankApprovalAcUserID = MyBase.Columns("BankApprovalAcUserID")
            Me.columnBankApprovalAcUserName = MyBase.Columns("BankApprovalAcUserName")
            Me.columnJomPayRef1 = MyBase.Columns("JomPayRef1")
            Me.columnJomPayRef2 = MyBase.Columns("JomPayRef2")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22120AcCusReceiptPDCMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusReceiptPDCPayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusReceiptPDCPayRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusReceiptPDCPayRowDeleting As AcCusReceiptPDCPayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusReceiptPDCPayRowDeleted As AcCusReceiptPDCPayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusReceiptPDCPayRow(ByVal row As AcCusReceiptPDCPayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusReceiptPDCPayRow( _
                    ByVal AcCusReceiptPDCPayID As String,  _
                    ByVal AcCusReceiptPDCMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcBillPaymentMethodID As String,  _
                    ByVal ItemReferenceNumber As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemBankCharge As Decimal,  _
                    ByVal ItemPaymentAmount As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AccountNoPayment As String,  _
                    ByVal AccountNoBankCharge As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcBillPaymentMethodDesc As String,  _
                    ByVal AcBillPaymentTypeID As String,  _
                    ByVal AcBillPaymentTypeDesc As String,  _
                    ByVal AccountDescPayment As String,  _
                    ByVal AccountDescBankCharge As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal IsPaymentVoid As String,  _
                    ByVal PaymentDate As Date,  _
                    ByVal PaymentVoidDate As Date,  _
                    ByVal ItemLocalPaymentAmount As Decimal) As AcCusReceiptPDCPayRow
            Dim rowAcCusReceiptPDCPayRow As AcCusReceiptPDCPayRow = CType(Me.NewRow,AcCusReceiptPDCPayRow)
            Dim columnValuesArray() As Object = New Object() {AcCusReceiptPDCPayID, AcCusReceiptPDCMID, ItemNo, ItemDisplaySeq, AcBillPaymentMethodID, ItemReferenceNumber, ItemRemark1, ItemRemark2, ItemCurrencyRate, ItemBankCharge, ItemPaymentAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcLocationID, AccountNoPayment, AccountNoBankCharge, AcAccountDepartmentID, AcAccountJobID, AcBillPaymentMethodDesc, AcBillPaymentTypeID, AcBillPaymentTypeDesc, AccountDescPayment, AccountDescBankCharge, AcAccountJobDesc, AcAccountDepartmentDesc, AcCompanyName, AcLocationDesc, IsPaymentVoid, PaymentDate, PaymentVoidDate, ItemLocalPaymentAmount}
            rowAcCusReceiptPDCPayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusReceiptPDCPayRow)
            Return rowAcCusReceiptPDCPayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusReceiptPDCPayDataTable = CType(MyBase.Clone,AcCusReceiptPDCPayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusReceiptPDCPayDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusReceiptPDCPayID = MyBase.Columns("AcCusReceiptPDCPayID")
            Me.columnAcCusReceiptPDCMID = MyBase.Columns("AcCusReceiptPDCMID")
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
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAccountNoPayment = MyBase.Columns("AccountNoPayment")
            Me.columnAccountNoBankCharge = MyBase.Columns("AccountNoBankCharge")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcBillPaymentMethodDesc = MyBase.Columns("AcBillPaymentMethodDesc")
            Me.columnAcBillPaymentTypeID = MyBase.Columns("AcBillPaymentTypeID")
            Me.columnAcBillPaymentTypeDesc = MyBase.Columns("AcBillPaymentTypeDesc")
            Me.columnAccountDescPayment = MyBase.Columns("AccountDescPayment")
            Me.columnAccountDescBankCharge = MyBase.Columns("AccountDescBankCharge")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnIsPaymentVoid = MyBase.Columns("IsPaymentVoid")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnPaymentVoidDate = MyBase.Columns("PaymentVoidDate")
            Me.columnItemLocalPaymentAmount = MyBase.Columns("ItemLocalPaymentAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusReceiptPDCPayID = New Global.System.Data.DataColumn("AcCusReceiptPDCPayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusReceiptPDCPayID)
            Me.columnAcCusReceiptPDCMID = New Global.System.Data.DataColumn("AcCusReceiptPDCMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusReceiptPDCMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcBillPaymentMethodID = New Global.System.Data.DataColumn("AcBillPaymentMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentMethodID)
            Me.columnItemReferenceNumber = New Global.System.Data.DataColumn("ItemReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemReferenceNumber)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnItemBankCharge = New Global.System.Data.DataColumn("ItemBankCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemBankCharge)
            Me.columnItemPaymentAmount = New Global.System.Data.DataColumn("ItemPaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPaymentAmount)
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
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAccountNoPayment = New Global.System.Data.DataColumn("AccountNoPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPayment)
            Me.columnAccountNoBankCharge = New Global.System.Data.DataColumn("AccountNoBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoBankCharge)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcBillPaymentMethodDesc = New Global.System.Data.DataColumn("AcBillPaymentMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentMethodDesc)
            Me.columnAcBillPaymentTypeID = New Global.System.Data.DataColumn("AcBillPaymentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTypeID)
            Me.columnAcBillPaymentTypeDesc = New Global.System.Data.DataColumn("AcBillPaymentTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTypeDesc)
            Me.columnAccountDescPayment = New Global.System.Data.DataColumn("AccountDescPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPayment)
            Me.columnAccountDescBankCharge = New Global.System.Data.DataColumn("AccountDescBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescBankCharge)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnIsPaymentVoid = New Global.System.Data.DataColumn("IsPaymentVoid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPaymentVoid)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnPaymentVoidDate = New Global.System.Data.DataColumn("PaymentVoidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentVoidDate)
            Me.columnItemLocalPaymentAmount = New Global.System.Data.DataColumn("ItemLocalPaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalPaymentAmount)
            Me.columnAcCusReceiptPDCPayID.AllowDBNull = false
            Me.columnAcCusReceiptPDCPayID.Caption = "Record ID"
            Me.columnAcCusReceiptPDCPayID.MaxLength = 40
            Me.columnAcCusReceiptPDCMID.AllowDBNull = false
            Me.columnAcCusReceiptPDCMID.Caption = "Document Number"
            Me.columnAcCusReceiptPDCMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item No"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcBillPaymentMethodID.AllowDBNull = false
            Me.columnAcBillPaymentMethodID.Caption = "Payment Method ID"
            Me.columnAcBillPaymentMethodID.MaxLength = 20
            Me.columnItemReferenceNumber.AllowDBNull = false
            Me.columnItemReferenceNumber.Caption = "Reference Number"
            Me.columnItemReferenceNumber.MaxLength = 100
            Me.columnItemRemark1.Caption = "Item Remark 1"
            Me.columnItemRemark2.Caption = "Item Remark 2"
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemBankCharge.AllowDBNull = false
            Me.columnItemBankCharge.Caption = "Bank Charge"
            Me.columnItemPaymentAmount.AllowDBNull = false
            Me.columnItemPaymentAmount.Caption = "Payment Amount"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAccountNoPayment.AllowDBNull = false
            Me.columnAccountNoPayment.Caption = "Account Number (Payment)"
            Me.columnAccountNoPayment.MaxLength = 20
            Me.columnAccountNoBankCharge.AllowDBNull = false
            Me.columnAccountNoBankCharge.Caption = "Account Number (Bank Charge)"
            Me.columnAccountNoBankCharge.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Account Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Account Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcBillPaymentMethodDesc.AllowDBNull = false
            Me.columnAcBillPaymentMethodDesc.Caption = "Payment Method Description"
            Me.columnAcBillPaymentMethodDesc.MaxLength = 100
            Me.columnAcBillPaymentTypeID.AllowDBNull = false
            Me.columnAcBillPaymentTypeID.Caption = "Payment Type ID"
            Me.columnAcBillPaymentTypeID.MaxLength = 20
            Me.columnAcBillPaymentTypeDesc.AllowDBNull = false
            Me.columnAcBillPaymentTypeDesc.Caption = "Payment Type Description"
            Me.columnAcBillPaymentTypeDesc.MaxLength = 100
            Me.columnAccountDescPayment.AllowDBNull = false
            Me.columnAccountDescPayment.Caption = "Account Description (Payment)"
            Me.columnAccountDescPayment.MaxLength = 100
            Me.columnAccountDescBankCharge.AllowDBNull = false
            Me.columnAccountDescBankCharge.Caption = "Account Description (Bank Charge)"
            Me.columnAccountDescBankCharge.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Account Description (Job ID) "
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Account Description (Department ID)"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnIsPaymentVoid.AllowDBNull = false
            Me.columnIsPaymentVoid.Caption = "Is Payment Void"
            Me.columnIsPaymentVoid.MaxLength = 1
            Me.columnPaymentDate.Caption = "Payment Date"
            Me.columnPaymentVoidDate.Caption = "Payment Void Date"
            Me.columnItemLocalPaymentAmount.AllowDBNull = false
            Me.columnItemLocalPaymentAmount.Caption = "Payment Amount (Local)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusReceiptPDCPayRow() As AcCusReceiptPDCPayRow
            Return CType(Me.NewRow,AcCusReceiptPDCPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusReceiptPDCPayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusReceiptPDCPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusReceiptPDCPayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPDCPayRowChanged(Me, New AcCusReceiptPDCPayRowChangeEvent(CType(e.Row,AcCusReceiptPDCPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusReceiptPDCPayRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPDCPayRowChanging(Me, New AcCusReceiptPDCPayRowChangeEvent(CType(e.Row,AcCusReceiptPDCPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusReceiptPDCPayRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPDCPayRowDeleted(Me, New AcCusReceiptPDCPayRowChangeEvent(CType(e.Row,AcCusReceiptPDCPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusReceiptPDCPayRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPDCPayRowDeleting(Me, New AcCusReceiptPDCPayRowChangeEvent(CType(e.Row,AcCusReceiptPDCPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusReceiptPDCPayRow(ByVal row As AcCusReceiptPDCPayRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

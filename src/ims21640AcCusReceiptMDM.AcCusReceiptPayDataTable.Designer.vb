Partial Public Class ims21640AcCusReceiptMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusReceiptPayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusReceiptPayRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusReceiptPayRowDeleting As AcCusReceiptPayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusReceiptPayRowDeleted As AcCusReceiptPayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusReceiptPayRow(ByVal row As AcCusReceiptPayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusReceiptPayRow(ByVal AcCusReceiptPayID As String, ByVal AcCusReceiptMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcBillPaymentMethodID As String, ByVal ItemReferenceNumber As String, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal ItemCurrencyRate As Decimal, ByVal ItemBankCharge As Decimal, ByVal ItemPaymentAmount As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal AcLocationID As String, ByVal AcLocationDesc As String, ByVal AccountNoPayment As String, ByVal AccountNoBankCharge As String, ByVal AccountDescPayment As String, ByVal AccountDescBankCharge As String, ByVal AcAccountJobID As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AcBillPaymentMethodDesc As String, ByVal AcBillPaymentTypeID As String, ByVal AcBillPaymentTypeDesc As String, ByVal IsPaymentVoid As String, ByVal PaymentDate As Date, ByVal PaymentVoidDate As Date, ByVal MatchIsActive As String, ByVal MatchDocumentNo As String, ByVal MatchType As String, ByVal MatchItemNo As Integer, ByVal ItemLocalPaymentAmount As Decimal, ByVal ItemCurrencyPaymentAmount As Decimal, ByVal AcCurrencyID As String) As AcCusReceiptPayRow
            Dim rowAcCusReceiptPayRow As AcCusReceiptPayRow = CType(Me.NewRow,AcCusReceiptPayRow)
            Dim columnValuesArray() As Object = New Object() {AcCusReceiptPayID, AcCusReceiptMID, ItemNo, ItemDisplaySeq, AcBillPaymentMethodID, ItemReferenceNumber, ItemRemark1, ItemRemark2, ItemCurrencyRate, ItemBankCharge, ItemPaymentAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcCompanyName, AcLocationID, AcLocationDesc, AccountNoPayment, AccountNoBankCharge, AccountDescPayment, AccountDescBankCharge, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcBillPaymentMethodDesc, AcBillPaymentTypeID, AcBillPaymentTypeDesc, IsPaymentVoid, PaymentDate, PaymentVoidDate, MatchIsActive, MatchDocumentNo, MatchType, MatchItemNo, ItemLocalPaymentAmount, ItemCurrencyPaymentAmount, AcCurrencyID}
            rowAcCusReceiptPayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusReceiptPayRow)
            Return rowAcCusReceiptPayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusReceiptPayID(ByVal AcCusReceiptPayID As String) As AcCusReceiptPayRow
            Return CType(Me.Rows.Find(New Object() {AcCusReceiptPayID}),AcCusReceiptPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusReceiptPayDataTable = CType(MyBase.Clone,AcCusReceiptPayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusReceiptPayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusReceiptPayID = MyBase.Columns("AcCusReceiptPayID")
            Me.columnAcCusReceiptMID = MyBase.Columns("AcCusReceiptMID")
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
            Me.columnIsPaymentVoid = MyBase.Columns("IsPaymentVoid")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnPaymentVoidDate = MyBase.Columns("PaymentVoidDate")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnItemLocalPaymentAmount = MyBase.Columns("ItemLocalPaymentAmount")
            Me.columnItemCurrencyPaymentAmount = MyBase.Columns("ItemCurrencyPaymentAmount")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusReceiptPayID = New Global.System.Data.DataColumn("AcCusReceiptPayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusReceiptPayID)
            Me.columnAcCusReceiptMID = New Global.System.Data.DataColumn("AcCusReceiptMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusReceiptMID)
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
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAccountNoPayment = New Global.System.Data.DataColumn("AccountNoPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoPayment)
            Me.columnAccountNoBankCharge = New Global.System.Data.DataColumn("AccountNoBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoBankCharge)
            Me.columnAccountDescPayment = New Global.System.Data.DataColumn("AccountDescPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescPayment)
            Me.columnAccountDescBankCharge = New Global.System.Data.DataColumn("AccountDescBankCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescBankCharge)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcBillPaymentMethodDesc = New Global.System.Data.DataColumn("AcBillPaymentMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentMethodDesc)
            Me.columnAcBillPaymentTypeID = New Global.System.Data.DataColumn("AcBillPaymentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTypeID)
            Me.columnAcBillPaymentTypeDesc = New Global.System.Data.DataColumn("AcBillPaymentTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTypeDesc)
            Me.columnIsPaymentVoid = New Global.System.Data.DataColumn("IsPaymentVoid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPaymentVoid)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnPaymentVoidDate = New Global.System.Data.DataColumn("PaymentVoidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentVoidDate)
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.columnItemLocalPaymentAmount = New Global.System.Data.DataColumn("ItemLocalPaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalPaymentAmount)
            Me.columnItemCurrencyPaymentAmount = New Global.System.Data.DataColumn("ItemCurrencyPaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyPaymentAmount)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusReceiptPay", New Global.System.Data.DataColumn() {Me.columnAcCusReceiptPayID}, true))
            Me.columnAcCusReceiptPayID.AllowDBNull = false
            Me.columnAcCusReceiptPayID.Unique = true
            Me.columnAcCusReceiptPayID.Caption = "Record ID"
            Me.columnAcCusReceiptPayID.MaxLength = 40
            Me.columnAcCusReceiptMID.AllowDBNull = false
            Me.columnAcCusReceiptMID.Caption = "Document Number"
            Me.columnAcCusReceiptMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcBillPaymentMethodID.AllowDBNull = false
            Me.columnAcBillPaymentMethodID.Caption = "Payment Method ID"
            Me.columnAcBillPaymentMethodID.MaxLength = 20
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
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAccountNoPayment.AllowDBNull = false
            Me.columnAccountNoPayment.Caption = "Account Number (Payment)"
            Me.columnAccountNoPayment.MaxLength = 20
            Me.columnAccountNoBankCharge.AllowDBNull = false
            Me.columnAccountNoBankCharge.Caption = "Account Number (Bank Charge)"
            Me.columnAccountNoBankCharge.MaxLength = 20
            Me.columnAccountDescPayment.AllowDBNull = false
            Me.columnAccountDescPayment.Caption = "Account Description (Payment)"
            Me.columnAccountDescPayment.MaxLength = 100
            Me.columnAccountDescBankCharge.AllowDBNull = false
            Me.columnAccountDescBankCharge.Caption = "Account Description (Bank Charge)"
            Me.columnAccountDescBankCharge.MaxLength = 100
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Account Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Account Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Account Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Account Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcBillPaymentMethodDesc.Caption = "Payment Method Description"
            Me.columnAcBillPaymentMethodDesc.MaxLength = 100
            Me.columnAcBillPaymentTypeID.Caption = "Payment Type ID"
            Me.columnAcBillPaymentTypeID.MaxLength = 20
            Me.columnAcBillPaymentTypeDesc.Caption = "Payment Type Description"
            Me.columnAcBillPaymentTypeDesc.MaxLength = 100
            Me.columnIsPaymentVoid.AllowDBNull = false
            Me.columnIsPaymentVoid.Caption = "Is Payment Void"
            Me.columnIsPaymentVoid.DefaultValue = "N"
            Me.columnIsPaymentVoid.MaxLength = 1
            Me.columnPaymentDate.Caption = "Payment Date"
            Me.columnPaymentVoidDate.Caption = "Payment Void Date"
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.Caption = "Is Match Active (On PDC)"
            Me.columnMatchIsActive.DefaultValue = "N"
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchDocumentNo.Caption = "Match Document No (On PDC)"
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchItemNo.AllowDBNull = false
            Me.columnMatchItemNo.Caption = "Match Item No"
            Me.columnMatchItemNo.DefaultValue = CType(0,Integer)
            Me.columnItemLocalPaymentAmount.AllowDBNull = false
            Me.columnItemLocalPaymentAmount.Caption = "Payment Amount (Local)"
            Me.columnItemCurrencyPaymentAmount.AllowDBNull = false
            Me.columnItemCurrencyPaymentAmount.Caption = "Payment Amount (Currency)"
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusReceiptPayRow() As AcCusReceiptPayRow
            Return CType(Me.NewRow,AcCusReceiptPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusReceiptPayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusReceiptPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusReceiptPayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPayRowChanged(Me, New AcCusReceiptPayRowChangeEvent(CType(e.Row,AcCusReceiptPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusReceiptPayRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPayRowChanging(Me, New AcCusReceiptPayRowChangeEvent(CType(e.Row,AcCusReceiptPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusReceiptPayRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPayRowDeleted(Me, New AcCusReceiptPayRowChangeEvent(CType(e.Row,AcCusReceiptPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusReceiptPayRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusReceiptPayRowDeleting(Me, New AcCusReceiptPayRowChangeEvent(CType(e.Row,AcCusReceiptPayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusReceiptPayRow(ByVal row As AcCusReceiptPayRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Partial Public Class ims22110AcSupPaymentPDCMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentPDCPayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPaymentPDCPayRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentVoidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentVoidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchIsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemLocalPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalPaymentAmount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupPaymentPDCPayRow
            Get
                Return CType(Me.Rows(index),AcSupPaymentPDCPayRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPaymentPDCPayRow(ByVal row As AcSupPaymentPDCPayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPaymentPDCPayRow( _
                    ByVal AcSupPaymentPDCPayID As String,  _
                    ByVal AcSupPaymentPDCMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As System.Decimal,  _
                    ByVal AcBillPaymentMethodID As String,  _
                    ByVal ItemReferenceNumber As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemCurrencyRate As System.Decimal,  _
                    ByVal ItemBankCharge As System.Decimal,  _
                    ByVal ItemPaymentAmount As System.Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AccountNoPayment As String,  _
                    ByVal AccountNoBankCharge As String,  _
                    ByVal AccountDescPayment As String,  _
                    ByVal AccountDescBankCharge As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcBillPaymentMethodDesc As String,  _
                    ByVal AcBillPaymentTypeID As String,  _
                    ByVal AcBillPaymentTypeDesc As String,  _
                    ByVal IsForceReferenceNumber As String,  _
                    ByVal ItemBankChargeInput As System.Decimal,  _
                    ByVal AcTaxIDBankCharge As String,  _
                    ByVal ItemBankChargeIsGSTInclusive As String,  _
                    ByVal ItemBankChargeGSTPercent As System.Decimal,  _
                    ByVal ItemBankChargeWithoutGST As System.Decimal,  _
                    ByVal ItemBankChargeWithGST As System.Decimal,  _
                    ByVal ItemBankChargeGSTAmount As System.Decimal,  _
                    ByVal AccountNoGSTBankCharge As String,  _
                    ByVal AccountDescGSTBankCharge As String,  _
                    ByVal IsPaymentVoid As String,  _
                    ByVal PaymentDate As Date,  _
                    ByVal PaymentVoidDate As Date,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal ItemLocalPaymentAmount As System.Decimal) As AcSupPaymentPDCPayRow
            Dim rowAcSupPaymentPDCPayRow As AcSupPaymentPDCPayRow = CType(Me.NewRow,AcSupPaymentPDCPayRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPaymentPDCPayID, AcSupPaymentPDCMID, ItemNo, ItemDisplaySeq, AcBillPaymentMethodID, ItemReferenceNumber, ItemRemark1, ItemRemark2, ItemCurrencyRate, ItemBankCharge, ItemPaymentAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcCompanyName, AcLocationID, AcLocationDesc, AccountNoPayment, AccountNoBankCharge, AccountDescPayment, AccountDescBankCharge, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcBillPaymentMethodDesc, AcBillPaymentTypeID, AcBillPaymentTypeDesc, IsForceReferenceNumber, ItemBankChargeInput, AcTaxIDBankCharge, ItemBankChargeIsGSTInclusive, ItemBankChargeGSTPercent, ItemBankChargeWithoutGST, ItemBankChargeWithGST, ItemBankChargeGSTAmount, AccountNoGSTBankCharge, AccountDescGSTBankCharge, IsPaymentVoid, PaymentDate, PaymentVoidDate, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, ItemLocalPaymentAmount}
            rowAcSupPaymentPDCPayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPaymentPDCPayRow)
            Return rowAcSupPaymentPDCPayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPaymentPDCPayID(ByVal AcSupPaymentPDCPayID As String) As AcSupPaymentPDCPayRow
            Return CType(Me.Rows.Find(New Object() {AcSupPaymentPDCPayID}),AcSupPaymentPDCPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupPaymentPDCPayDataTable = CType(MyBase.Clone,AcSupPaymentPDCPayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPaymentPDCPayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPaymentPDCPayID = MyBase.Columns("AcSupPaymentPDCPayID")
            Me.columnAcSupPaymentPDCMID = MyBase.Columns("AcSupPaymentPDCMID")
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
        End Sub
        
    End Class
    
End Class

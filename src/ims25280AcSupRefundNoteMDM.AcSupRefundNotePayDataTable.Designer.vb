Option Strict Off
Option Explicit On

Partial Public Class ims25280AcSupRefundNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupRefundNotePayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupRefundNotePayRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPaymentVoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPaymentVoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        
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
        Public ReadOnly Property MatchDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDocumentNo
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemCurrencyPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCurrencyPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCurrencyID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupRefundNotePayRow
            Get
                Return CType(Me.Rows(index),AcSupRefundNotePayRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupRefundNotePayRowChanging As AcSupRefundNotePayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupRefundNotePayRowChanged As AcSupRefundNotePayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupRefundNotePayRowDeleting As AcSupRefundNotePayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupRefundNotePayRowDeleted As AcSupRefundNotePayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupRefundNotePayRow(ByVal row As AcSupRefundNotePayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupRefundNotePayRow(ByVal AcSupRefundNotePayID As String, ByVal AcSupRefundNoteMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcBillPaymentMethodID As String, ByVal ItemReferenceNumber As String, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal ItemCurrencyRate As Decimal, ByVal ItemBankCharge As Decimal, ByVal ItemPaymentAmount As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal AcLocationID As String, ByVal AcLocationDesc As String, ByVal AccountNoPayment As String, ByVal AccountNoBankCharge As String, ByVal AccountDescPayment As String, ByVal AccountDescBankCharge As String, ByVal AcAccountJobID As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AcBillPaymentMethodDesc As String, ByVal AcBillPaymentTypeID As String, ByVal AcBillPaymentTypeDesc As String, ByVal IsPaymentVoid As String, ByVal PaymentDate As Date, ByVal PaymentVoidDate As Date, ByVal MatchIsActive As String, ByVal MatchDocumentNo As String, ByVal MatchType As String, ByVal MatchItemNo As Integer, ByVal ItemLocalPaymentAmount As Decimal, ByVal ItemCurrencyPaymentAmount As Decimal, ByVal AcCurrencyID As String) As AcSupRefundNotePayRow
            Dim rowAcSupRefundNotePayRow As AcSupRefundNotePayRow = CType(Me.NewRow,AcSupRefundNotePayRow)
            Dim columnValuesArray() As Object = New Object() {AcSupRefundNotePayID, AcSupRefundNoteMID, ItemNo, ItemDisplaySeq, AcBillPaymentMethodID, ItemReferenceNumber, ItemRemark1, ItemRemark2, ItemCurrencyRate, ItemBankCharge, ItemPaymentAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcCompanyName, AcLocationID, AcLocationDesc, AccountNoPayment, AccountNoBankCharge, AccountDescPayment, AccountDescBankCharge, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcBillPaymentMethodDesc, AcBillPaymentTypeID, AcBillPaymentTypeDesc, IsPaymentVoid, PaymentDate, PaymentVoidDate, MatchIsActive, MatchDocumentNo, MatchType, MatchItemNo, ItemLocalPaymentAmount, ItemCurrencyPaymentAmount, AcCurrencyID}
            rowAcSupRefundNotePayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupRefundNotePayRow)
            Return rowAcSupRefundNotePayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupRefundNotePayID(ByVal AcSupRefundNotePayID As String) As AcSupRefundNotePayRow
            Return CType(Me.Rows.Find(New Object() {AcSupRefundNotePayID}),AcSupRefundNotePayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupRefundNotePayDataTable = CType(MyBase.Clone,AcSupRefundNotePayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupRefundNotePayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupRefundNotePayID = MyBase.Columns("AcSupRefundNotePayID")
            Me.columnAcSupRefundNoteMID = MyBase.Columns("AcSupRefundNoteMID")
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
        
    End Class
    
End Class

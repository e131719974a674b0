Option Strict Off
Option Explicit On

Partial Public Class ims25270AcCusRefundNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusRefundNotePayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusRefundNotePayRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentMethodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentTypeID
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusRefundNotePayRow
            Get
                Return CType(Me.Rows(index),AcCusRefundNotePayRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusRefundNotePayRowChanging As AcCusRefundNotePayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusRefundNotePayRowChanged As AcCusRefundNotePayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusRefundNotePayRowDeleting As AcCusRefundNotePayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusRefundNotePayRowDeleted As AcCusRefundNotePayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusRefundNotePayRow(ByVal row As AcCusRefundNotePayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusRefundNotePayRow( _
                    ByVal AcCusRefundNotePayID As String,  _
                    ByVal AcCusRefundNoteMID As String,  _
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
                    ByVal IsPaymentVoid As String,  _
                    ByVal PaymentDate As Date,  _
                    ByVal PaymentVoidDate As Date,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal ItemLocalPaymentAmount As Decimal,  _
                    ByVal ItemCurrencyPaymentAmount As Decimal,  _
                    ByVal AcCurrencyID As String) As AcCusRefundNotePayRow
            Dim rowAcCusRefundNotePayRow As AcCusRefundNotePayRow = CType(Me.NewRow,AcCusRefundNotePayRow)
            Dim columnValuesArray() As Object = New Object() {AcCusRefundNotePayID, AcCusRefundNoteMID, ItemNo, ItemDisplaySeq, AcBillPaymentMethodID, ItemReferenceNumber, ItemRemark1, ItemRemark2, ItemCurrencyRate, ItemBankCharge, ItemPaymentAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcCompanyName, AcLocationID, AcLocationDesc, AccountNoPayment, AccountNoBankCharge, AccountDescPayment, AccountDescBankCharge, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcBillPaymentMethodDesc, AcBillPaymentTypeID, AcBillPaymentTypeDesc, IsPaymentVoid, PaymentDate, PaymentVoidDate, MatchIsActive, MatchDocumentNo, MatchType, MatchItemNo, ItemLocalPaymentAmount, ItemCurrencyPaymentAmount, AcCurrencyID}
            rowAcCusRefundNotePayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusRefundNotePayRow)
            Return rowAcCusRefundNotePayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusRefundNotePayID(ByVal AcCusRefundNotePayID As String) As AcCusRefundNotePayRow
            Return CType(Me.Rows.Find(New Object() {AcCusRefundNotePayID}),AcCusRefundNotePayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusRefundNotePayDataTable = CType(MyBase.Clone,AcCusRefundNotePayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusRefundNotePayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusRefundNotePayID = MyBase.Columns("AcCusRefundNotePayID")
            Me.columnAcCusRefundNoteMID = MyBase.Columns("AcCusRefundNoteMID")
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

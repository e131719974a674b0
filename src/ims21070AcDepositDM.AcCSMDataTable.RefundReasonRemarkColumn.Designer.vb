Option Strict Off
Option Explicit On

Partial Public Class ims21070AcDepositDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundReasonRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundReasonRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundApprovedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundApprovedBy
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As AcCSMRow
            Get
                Return CType(Me.Rows(index),AcCSMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMRowChanging As AcCSMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMRowChanged As AcCSMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMRowDeleting As AcCSMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMRowDeleted As AcCSMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCSMRow(ByVal row As AcCSMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCSMRow(ByVal DocumentNo As String, ByVal AcCompanyID As String, ByVal AcLocationID As String, ByVal AcTerminalID As String, ByVal AcCustomerID As String, ByVal AcSalesmanID As String, ByVal DocumentDate As Date, ByVal DocumentTime As Date, ByVal DocumentStatus As String, ByVal AcPersonalID As String, ByVal DocumentRemark As String, ByVal TableNo As String, ByVal PaxCount As Integer, ByVal AmountCash As Decimal, ByVal AmountCard As Decimal, ByVal AmountOther As Decimal, ByVal AmountChange As Decimal, ByVal AmountGross As Decimal, ByVal AmountDiscount As Decimal, ByVal AmountGovernmentTax As Decimal, ByVal AmountServiceCharge As Decimal, ByVal AmountBankCharge As Decimal, ByVal AmountCentBalance As Decimal, ByVal AmountNet As Decimal, ByVal AmountFinal As Decimal, ByVal AcDiscountCode As String, ByVal DiscountReason As String, ByVal RefundReceiptNo As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyName As String, ByVal AcLocationDesc As String, ByVal AcCustomerName As String, ByVal AcSalesmanName As String, ByVal Name As String, ByVal AcDiscountDesc As String, ByVal AcCountryID As String, ByVal IsEnableGST As String, ByVal AmountGST As Decimal, ByVal AmountLocalGST As Decimal, ByVal AmountGSTExclusive As Decimal, ByVal AmountLocalGSTExclusive As Decimal, ByVal AcTaxIDServiceCharge As String, ByVal IsServiceChargeCompoundTax As String, ByVal AmountServiceChargeGSTAmount As Decimal, ByVal AmountServiceChargeWithGSTAmount As Decimal, ByVal AmountServiceChargeWithoutGSTAmount As Decimal, ByVal AmountItemAmountTotal As Decimal, ByVal AmountItemDiscountTotal As Decimal, ByVal AmountGSTTotal As Decimal, ByVal AmountOtherBalance As Decimal, ByVal AcTaxIDDeposit As String, ByVal IsDepositCompoundTax As String, ByVal DepositGSTPercent As Decimal, ByVal AmountDepositWithGSTAmount As Decimal, ByVal AmountDepositWithoutGSTAmount As Decimal, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobID As String, ByVal AccountNoBankCharge As String, ByVal AccountNoServiceCharge As String, ByVal AccountNoServiceChargeGST As String, ByVal AccountNoDiscount As String, ByVal AccountNoTax As String, ByVal AccountNoRoundCent As String, ByVal AccountNoOtherBalance As String, ByVal AccountNoSalesCashCollect As String, ByVal AccountNoDepositGST As String, ByVal AcCountryName As String, ByVal AccountDescBankCharge As String, ByVal AccountDescServiceCharge As String, ByVal AccountDescServiceChargeGST As String, ByVal AccountDescTax As String, ByVal AccountDescDiscount As String, ByVal AccountDescRoundCent As String, ByVal AccountDescOtherBalance As String, ByVal AccountDescSalesCashCollect As String, ByVal AccountDescDepositGST As String, ByVal AcAccountDepartmentDesc As String, ByVal AcAccountJobDesc As String, ByVal RefNo As String, ByVal DepositCollectionDate As Date, ByVal IsDepositVoid As String, ByVal DepositRemark As String, ByVal IsDepositRefund As String, ByVal AmountDepositTotal As Decimal, ByVal AmountDepositGSTAmount As Decimal, ByVal DepositNo As String, ByVal AmountBalance As Decimal, ByVal RecordStatus As String, ByVal IsRoundCent As String, ByVal IsEnableSLT As String, ByVal IsEnableSVT As String, ByVal SSTExemptionCertNumber As String, ByVal EyePractitioner As String, ByVal AcPOSOrderStatusID As String, ByVal RefundReason As String, ByVal RefundReasonRemark As String, ByVal RefundApprovedBy As String) As AcCSMRow
            Dim rowAcCSMRow As AcCSMRow = CType(Me.NewRow,AcCSMRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, AcCompanyID, AcLocationID, AcTerminalID, AcCustomerID, AcSalesmanID, DocumentDate, DocumentTime, DocumentStatus, AcPersonalID, DocumentRemark, TableNo, PaxCount, AmountCash, AmountCard, AmountOther, AmountChange, AmountGross, AmountDiscount, AmountGovernmentTax, AmountServiceCharge, AmountBankCharge, AmountCentBalance, AmountNet, AmountFinal, AcDiscountCode, DiscountReason, RefundReceiptNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, AcLocationDesc, AcCustomerName, AcSalesmanName, Name, AcDiscountDesc, AcCountryID, IsEnableGST, AmountGST, AmountLocalGST, AmountGSTExclusive, AmountLocalGSTExclusive, AcTaxIDServiceCharge, IsServiceChargeCompoundTax, AmountServiceChargeGSTAmount, AmountServiceChargeWithGSTAmount, AmountServiceChargeWithoutGSTAmount, AmountItemAmountTotal, AmountItemDiscountTotal, AmountGSTTotal, AmountOtherBalance, AcTaxIDDeposit, IsDepositCompoundTax, DepositGSTPercent, AmountDepositWithGSTAmount, AmountDepositWithoutGSTAmount, AcAccountDepartmentID, AcAccountJobID, AccountNoBankCharge, AccountNoServiceCharge, AccountNoServiceChargeGST, AccountNoDiscount, AccountNoTax, AccountNoRoundCent, AccountNoOtherBalance, AccountNoSalesCashCollect, AccountNoDepositGST, AcCountryName, AccountDescBankCharge, AccountDescServiceCharge, AccountDescServiceChargeGST, AccountDescTax, AccountDescDiscount, AccountDescRoundCent, AccountDescOtherBalance, AccountDescSalesCashCollect, AccountDescDepositGST, AcAccountDepartmentDesc, AcAccountJobDesc, RefNo, DepositCollectionDate, IsDepositVoid, DepositRemark, IsDepositRefund, AmountDepositTotal, AmountDepositGSTAmount, DepositNo, AmountBalance, RecordStatus, IsRoundCent, IsEnableSLT, IsEnableSVT, SSTExemptionCertNumber, EyePractitioner, AcPOSOrderStatusID, RefundReason, RefundReasonRemark, RefundApprovedBy}
            rowAcCSMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSMRow)
            Return rowAcCSMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As AcCSMRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),AcCSMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSMDataTable = CType(MyBase.Clone,AcCSMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcTerminalID = MyBase.Columns("AcTerminalID")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcSalesmanID = MyBase.Columns("AcSalesmanID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnDocumentStatus = MyBase.Columns("DocumentStatus")
            Me.columnAcPersonalID = MyBase.Columns("AcPersonalID")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnTableNo = MyBase.Columns("TableNo")
            Me.columnPaxCount = MyBase.Columns("PaxCount")
            Me.columnAmountCash = MyBase.Columns("AmountCash")
            Me.columnAmountCard = MyBase.Columns("AmountCard")
            Me.columnAmountOther = MyBase.Columns("AmountOther")
            Me.columnAmountChange = MyBase.Columns("AmountChange")
            Me.columnAmountGross = MyBase.Columns("AmountGross")
            Me.columnAmountDiscount = MyBase.Columns("AmountDiscount")
            Me.columnAmountGovernmentTax = MyBase.Columns("AmountGovernmentTax")
            Me.columnAmountServiceCharge = MyBase.Columns("AmountServiceCharge")
            Me.columnAmountBankCharge = MyBase.Columns("AmountBankCharge")
            Me.columnAmountCentBalance = MyBase.Columns("AmountCentBalance")
            Me.columnAmountNet = MyBase.Columns("AmountNet")
            Me.columnAmountFinal = MyBase.Columns("AmountFinal")
            Me.columnAcDiscountCode = MyBase.Columns("AcDiscountCode")
            Me.columnDiscountReason = MyBase.Columns("DiscountReason")
            Me.columnRefundReceiptNo = MyBase.Columns("RefundReceiptNo")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnAcSalesmanName = MyBase.Columns("AcSalesmanName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAcDiscountDesc = MyBase.Columns("AcDiscountDesc")
            Me.columnAcCountryID = MyBase.Columns("AcCountryID")
            Me.columnIsEnableGST = MyBase.Columns("IsEnableGST")
            Me.columnAmountGST = MyBase.Columns("AmountGST")
            Me.columnAmountLocalGST = MyBase.Columns("AmountLocalGST")
            Me.columnAmountGSTExclusive = MyBase.Columns("AmountGSTExclusive")
            Me.columnAmountLocalGSTExclusive = MyBase.Columns("AmountLocalGSTExclusive")
            Me.columnAcTaxIDServiceCharge = MyBase.Columns("AcTaxIDServiceCharge")
            Me.columnIsServiceChargeCompoundTax = MyBase.Columns("IsServiceChargeCompoundTax")
            Me.columnAmountServiceChargeGSTAmount = MyBase.Columns("AmountServiceChargeGSTAmount")
            Me.columnAmountServiceChargeWithGSTAmount = MyBase.Columns("AmountServiceChargeWithGSTAmount")
            Me.columnAmountServiceChargeWithoutGSTAmount = MyBase.Columns("AmountServiceChargeWithoutGSTAmount")
            Me.columnAmountItemAmountTotal = MyBase.Columns("AmountItemAmountTotal")
            Me.columnAmountItemDiscountTotal = MyBase.Columns("AmountItemDiscountTotal")
            Me.columnAmountGSTTotal = MyBase.Columns("AmountGSTTotal")
            Me.columnAmountOtherBalance = MyBase.Columns("AmountOtherBalance")
            Me.columnAcTaxIDDeposit = MyBase.Columns("AcTaxIDDeposit")
            Me.columnIsDepositCompoundTax = MyBase.Columns("IsDepositCompoundTax")
            Me.columnDepositGSTPercent = MyBase.Columns("DepositGSTPercent")
            Me.columnAmountDepositWithGSTAmount = MyBase.Columns("AmountDepositWithGSTAmount")
            Me.columnAmountDepositWithoutGSTAmount = MyBase.Columns("AmountDepositWithoutGSTAmount")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAccountNoBankCharge = MyBase.Columns("AccountNoBankCharge")
            Me.columnAccountNoServiceCharge = MyBase.Columns("AccountNoServiceCharge")
            Me.columnAccountNoServiceChargeGST = MyBase.Columns("AccountNoServiceChargeGST")
            Me.columnAccountNoDiscount = MyBase.Columns("AccountNoDiscount")
            Me.columnAccountNoTax = MyBase.Columns("AccountNoTax")
            Me.columnAccountNoRoundCent = MyBase.Columns("AccountNoRoundCent")
            Me.columnAccountNoOtherBalance = MyBase.Columns("AccountNoOtherBalance")
            Me.columnAccountNoSalesCashCollect = MyBase.Columns("AccountNoSalesCashCollect")
            Me.columnAccountNoDepositGST = MyBase.Columns("AccountNoDepositGST")
            Me.columnAcCountryName = MyBase.Columns("AcCountryName")
            Me.columnAccountDescBankCharge = MyBase.Columns("AccountDescBankCharge")
            Me.columnAccountDescServiceCharge = MyBase.Columns("AccountDescServiceCharge")
            Me.columnAccountDescServiceChargeGST = MyBase.Columns("AccountDescServiceChargeGST")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAccountDescRoundCent = MyBase.Columns("AccountDescRoundCent")
            Me.columnAccountDescOtherBalance = MyBase.Columns("AccountDescOtherBalance")
            Me.columnAccountDescSalesCashCollect = MyBase.Columns("AccountDescSalesCashCollect")
            Me.columnAccountDescDepositGST = MyBase.Columns("AccountDescDepositGST")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnDepositCollectionDate = MyBase.Columns("DepositCollectionDate")
            Me.columnIsDepositVoid = MyBase.Columns("IsDepositVoid")
            Me.columnDepositRemark = MyBase.Columns("DepositRemark")
            Me.columnIsDepositRefund = MyBase.Columns("IsDepositRefund")
            Me.columnAmountDepositTotal = MyBase.Columns("AmountDepositTotal")
            Me.columnAmountDepositGSTAmount = MyBase.Columns("AmountDepositGSTAmount")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
            Me.columnAmountBalance = MyBase.Columns("AmountBalance")
            Me.columnRecordStatus = MyBase.Columns("RecordStatus")
            Me.columnIsRoundCent = MyBase.Columns("IsRoundCent")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnEyePractitioner = MyBase.Columns("EyePractitioner")
            Me.columnAcPOSOrderStatusID = MyBase.Columns("AcPOSOrderStatusID")
            Me.columnRefundReason = MyBase.Columns("RefundReason")
            Me.columnRefundReasonRemark = MyBase.Columns("RefundReasonRemark")
            Me.columnRefundApprovedBy = MyBase.Columns("RefundApprovedBy")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21170AcSupQuotationReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupQuotationReqMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupQuotationReqMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemDiscountTotalWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemDiscountTotalWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPurchaseGroupMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPurchaseGroupMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSTExemptionCertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSTExemptionCertNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSVTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSVT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockDepartmentID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupQuotationReqMRow
            Get
                Return CType(Me.Rows(index),AcSupQuotationReqMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupQuotationReqMRow(ByVal row As AcSupQuotationReqMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupQuotationReqMRow( _
                    ByVal AcSupQuotationReqMID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTaxTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal DocumentLocalItemTaxTotal As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal ImportDeclarationNumber As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsOutstanding As String,  _
                    ByVal IsEnableGST As String,  _
                    ByVal DocumentItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST As Decimal,  _
                    ByVal DocumentItemGSTAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTAmount As Decimal,  _
                    ByVal DocumentLocalItemGrossTotal As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithoutGST As Decimal,  _
                    ByVal AccountNoTrade As String,  _
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal AcStockDepartmentID As String) As AcSupQuotationReqMRow
            Dim rowAcSupQuotationReqMRow As AcSupQuotationReqMRow = CType(Me.NewRow,AcSupQuotationReqMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupQuotationReqMID, AcSupplierID, AcLocationID, DocumentDate, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ImportDeclarationNumber, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, AcLocationDesc, AcCompanyID, AcCompanyName, IsOutstanding, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcPurchaseGroupMID, SSTExemptionCertNumber, IsEnableSLT, IsEnableSVT, AcStockDepartmentID}
            rowAcSupQuotationReqMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupQuotationReqMRow)
            Return rowAcSupQuotationReqMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupQuotationReqMID(ByVal AcSupQuotationReqMID As String) As AcSupQuotationReqMRow
            Return CType(Me.Rows.Find(New Object() {AcSupQuotationReqMID}),AcSupQuotationReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupQuotationReqMDataTable = CType(MyBase.Clone,AcSupQuotationReqMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupQuotationReqMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupQuotationReqMID = MyBase.Columns("AcSupQuotationReqMID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentItemGrossTotal = MyBase.Columns("DocumentItemGrossTotal")
            Me.columnDocumentItemDiscountTotal = MyBase.Columns("DocumentItemDiscountTotal")
            Me.columnDocumentItemTaxTotal = MyBase.Columns("DocumentItemTaxTotal")
            Me.columnDocumentItemTotalPrice = MyBase.Columns("DocumentItemTotalPrice")
            Me.columnDocumentDiscountType = MyBase.Columns("DocumentDiscountType")
            Me.columnDocumentDiscountAmount = MyBase.Columns("DocumentDiscountAmount")
            Me.columnDocumentNetAmount = MyBase.Columns("DocumentNetAmount")
            Me.columnDocumentCentBalance = MyBase.Columns("DocumentCentBalance")
            Me.columnDocumentFinalAmount = MyBase.Columns("DocumentFinalAmount")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnDocumentLocalItemTaxTotal = MyBase.Columns("DocumentLocalItemTaxTotal")
            Me.columnDocumentLocalItemTotalPrice = MyBase.Columns("DocumentLocalItemTotalPrice")
            Me.columnDocumentLocalDiscountAmount = MyBase.Columns("DocumentLocalDiscountAmount")
            Me.columnDocumentLocalNetAmount = MyBase.Columns("DocumentLocalNetAmount")
            Me.columnDocumentLocalCentBalance = MyBase.Columns("DocumentLocalCentBalance")
            Me.columnDocumentLocalFinalAmount = MyBase.Columns("DocumentLocalFinalAmount")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnImportDeclarationNumber = MyBase.Columns("ImportDeclarationNumber")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnIsOutstanding = MyBase.Columns("IsOutstanding")
            Me.columnIsEnableGST = MyBase.Columns("IsEnableGST")
            Me.columnDocumentItemGrossTotalWithGST = MyBase.Columns("DocumentItemGrossTotalWithGST")
            Me.columnDocumentItemGrossTotalWithoutGST = MyBase.Columns("DocumentItemGrossTotalWithoutGST")
            Me.columnDocumentItemDiscountAmountWithGST = MyBase.Columns("DocumentItemDiscountAmountWithGST")
            Me.columnDocumentItemDiscountAmountWithoutGST = MyBase.Columns("DocumentItemDiscountAmountWithoutGST")
            Me.columnDocumentItemTotalPriceWithGST = MyBase.Columns("DocumentItemTotalPriceWithGST")
            Me.columnDocumentItemTotalPriceWithoutGST = MyBase.Columns("DocumentItemTotalPriceWithoutGST")
            Me.columnDocumentItemGSTAmount = MyBase.Columns("DocumentItemGSTAmount")
            Me.columnDocumentItemLocalGSTAmount = MyBase.Columns("DocumentItemLocalGSTAmount")
            Me.columnDocumentLocalItemGrossTotal = MyBase.Columns("DocumentLocalItemGrossTotal")
            Me.columnDocumentLocalItemGrossTotalWithGST = MyBase.Columns("DocumentLocalItemGrossTotalWithGST")
            Me.columnDocumentLocalItemGrossTotalWithoutGST = MyBase.Columns("DocumentLocalItemGrossTotalWithoutGST")
            Me.columnDocumentLocalItemDiscountTotalWithGST = MyBase.Columns("DocumentLocalItemDiscountTotalWithGST")
            Me.columnDocumentLocalItemDiscountTotalWithoutGST = MyBase.Columns("DocumentLocalItemDiscountTotalWithoutGST")
            Me.columnAccountNoTrade = MyBase.Columns("AccountNoTrade")
            Me.columnAccountNoDiscount = MyBase.Columns("AccountNoDiscount")
            Me.columnAccountNoTax = MyBase.Columns("AccountNoTax")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescTax = MyBase.Columns("AccountDescTax")
            Me.columnAccountDescDiscount = MyBase.Columns("AccountDescDiscount")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcPurchaseGroupMID = MyBase.Columns("AcPurchaseGroupMID")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
        End Sub
        
    End Class
    
End Class

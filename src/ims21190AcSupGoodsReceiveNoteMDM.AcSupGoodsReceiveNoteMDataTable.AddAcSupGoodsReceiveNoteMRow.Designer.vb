Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReceiveNoteMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupGoodsReceiveNoteMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupGoodsReceiveNoteMRow( _
                    ByVal AcSupGoodsReceiveNoteMID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal SupplierDONumber As String,  _
                    ByVal IsConsignmentINStockOnly As String,  _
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
                    ByVal AcTermDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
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
                    ByVal IsOutstanding As String,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal MatchDocumentNumber_PurchaseOrder As String,  _
                    ByVal AdvanceCostCalculationMethod As String,  _
                    ByVal DocumentItemAdvanceCostAmount As Decimal,  _
                    ByVal DocumentItemLocalAdvanceCostAmount As Decimal,  _
                    ByVal AcStockDepartmentID As String,  _
                    ByVal AcSupGoodsReceiveRecordMID As String,  _
                    ByVal GRRAcSupPurchaseOrderMID As String,  _
                    ByVal GRRSupplierDONumber As String,  _
                    ByVal GRRDocumentFinalAmount As Decimal,  _
                    ByVal GRRVariance As Decimal,  _
                    ByVal GRRSupplierInvoiceNumber As String,  _
                    ByVal GRRSupplierInvoiceDate As Date,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Cost As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Sell As Decimal,  _
                    ByVal DocumentGrossProfitAmount As Decimal,  _
                    ByVal DocumentGrossProfitPercent As Decimal,  _
                    ByVal SubMatchDocumentNumber_DeliveryOrder As String) As AcSupGoodsReceiveNoteMRow
            Dim rowAcSupGoodsReceiveNoteMRow As AcSupGoodsReceiveNoteMRow = CType(Me.NewRow,AcSupGoodsReceiveNoteMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupGoodsReceiveNoteMID, AcSupplierID, AcLocationID, DocumentDate, AcTermID, SupplierDONumber, IsConsignmentINStockOnly, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ImportDeclarationNumber, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyID, AcCompanyName, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, IsOutstanding, AcPurchaseGroupMID, SSTExemptionCertNumber, IsEnableSLT, IsEnableSVT, MatchDocumentNumber_PurchaseOrder, AdvanceCostCalculationMethod, DocumentItemAdvanceCostAmount, DocumentItemLocalAdvanceCostAmount, AcStockDepartmentID, AcSupGoodsReceiveRecordMID, GRRAcSupPurchaseOrderMID, GRRSupplierDONumber, GRRDocumentFinalAmount, GRRVariance, GRRSupplierInvoiceNumber, GRRSupplierInvoiceDate, DocumentItemTotalPriceWithoutGST_Cost, DocumentItemTotalPriceWithoutGST_Sell, DocumentGrossProfitAmount, DocumentGrossProfitPercent, SubMatchDocumentNumber_DeliveryOrder}
            rowAcSupGoodsReceiveNoteMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupGoodsReceiveNoteMRow)
            Return rowAcSupGoodsReceiveNoteMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupGoodsReceiveNoteMID(ByVal AcSupGoodsReceiveNoteMID As String) As AcSupGoodsReceiveNoteMRow
            Return CType(Me.Rows.Find(New Object() {AcSupGoodsReceiveNoteMID}),AcSupGoodsReceiveNoteMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupGoodsReceiveNoteMDataTable = CType(MyBase.Clone,AcSupGoodsReceiveNoteMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupGoodsReceiveNoteMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupGoodsReceiveNoteMID = MyBase.Columns("AcSupGoodsReceiveNoteMID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnAcTermID = MyBase.Columns("AcTermID")
            Me.columnSupplierDONumber = MyBase.Columns("SupplierDONumber")
            Me.columnIsConsignmentINStockOnly = MyBase.Columns("IsConsignmentINStockOnly")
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
            Me.columnAcTermDesc = MyBase.Columns("AcTermDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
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
            Me.columnIsOutstanding = MyBase.Columns("IsOutstanding")
            Me.columnAcPurchaseGroupMID = MyBase.Columns("AcPurchaseGroupMID")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
            Me.columnMatchDocumentNumber_PurchaseOrder = MyBase.Columns("MatchDocumentNumber_PurchaseOrder")
            Me.columnAdvanceCostCalculationMethod = MyBase.Columns("AdvanceCostCalculationMethod")
            Me.columnDocumentItemAdvanceCostAmount = MyBase.Columns("DocumentItemAdvanceCostAmount")
            Me.columnDocumentItemLocalAdvanceCostAmount = MyBase.Columns("DocumentItemLocalAdvanceCostAmount")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
            Me.columnAcSupGoodsReceiveRecordMID = MyBase.Columns("AcSupGoodsReceiveRecordMID")
            Me.columnGRRAcSupPurchaseOrderMID = MyBase.Columns("GRRAcSupPurchaseOrderMID")
            Me.columnGRRSupplierDONumber = MyBase.Columns("GRRSupplierDONumber")
            Me.columnGRRDocumentFinalAmount = MyBase.Columns("GRRDocumentFinalAmount")
            Me.columnGRRVariance = MyBase.Columns("GRRVariance")
            Me.columnGRRSupplierInvoiceNumber = MyBase.Columns("GRRSupplierInvoiceNumber")
            Me.columnGRRSupplierInvoiceDate = MyBase.Columns("GRRSupplierInvoiceDate")
            Me.columnDocumentItemTotalPriceWithoutGST_Cost = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Cost")
            Me.columnDocumentItemTotalPriceWithoutGST_Sell = MyBase.Columns("DocumentItemTotalPriceWithoutGST_Sell")
            Me.columnDocumentGrossProfitAmount = MyBase.Columns("DocumentGrossProfitAmount")
            Me.columnDocumentGrossProfitPercent = MyBase.Columns("DocumentGrossProfitPercent")
            Me.columnSubMatchDocumentNumber_DeliveryOrder = MyBase.Columns("SubMatchDocumentNumber_DeliveryOrder")
        End Sub
        
    End Class
    
End Class

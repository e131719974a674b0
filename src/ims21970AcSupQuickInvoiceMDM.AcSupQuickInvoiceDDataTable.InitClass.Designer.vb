Option Strict Off
Option Explicit On

Partial Public Class ims21970AcSupQuickInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupQuickInvoiceDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupQuickInvoiceDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupQuickInvoiceDID = New Global.System.Data.DataColumn("AcSupQuickInvoiceDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupQuickInvoiceDID)
            Me.columnAcSupQuickInvoiceMID = New Global.System.Data.DataColumn("AcSupQuickInvoiceMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupQuickInvoiceMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcSupplierID = New Global.System.Data.DataColumn("AcSupplierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcSupplierName = New Global.System.Data.DataColumn("AcSupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnInvoiceDocumentDate = New Global.System.Data.DataColumn("InvoiceDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDocumentDate)
            Me.columnInvoiceDocumentNumber = New Global.System.Data.DataColumn("InvoiceDocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDocumentNumber)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnItemUnitPrice = New Global.System.Data.DataColumn("ItemUnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPrice)
            Me.columnItemQuantity = New Global.System.Data.DataColumn("ItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemGrossTotal = New Global.System.Data.DataColumn("ItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotal)
            Me.columnItemDiscountType = New Global.System.Data.DataColumn("ItemDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountType)
            Me.columnItemDiscountAmount = New Global.System.Data.DataColumn("ItemDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmount)
            Me.columnItemTotalPrice = New Global.System.Data.DataColumn("ItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPrice)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnAcCurrencyDesc = New Global.System.Data.DataColumn("AcCurrencyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyDesc)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnItemLocalGrossTotal = New Global.System.Data.DataColumn("ItemLocalGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGrossTotal)
            Me.columnItemLocalDiscountAmount = New Global.System.Data.DataColumn("ItemLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalDiscountAmount)
            Me.columnItemLocalTotalPrice = New Global.System.Data.DataColumn("ItemLocalTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPrice)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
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
            Me.columnItemTaxInput = New Global.System.Data.DataColumn("ItemTaxInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTaxInput)
            Me.columnItemTaxAmount = New Global.System.Data.DataColumn("ItemTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTaxAmount)
            Me.columnItemLocalTaxAmount = New Global.System.Data.DataColumn("ItemLocalTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTaxAmount)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnItemIsGSTInclusive = New Global.System.Data.DataColumn("ItemIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsGSTInclusive)
            Me.columnItemGSTPercent = New Global.System.Data.DataColumn("ItemGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTPercent)
            Me.columnItemUnitPriceInput = New Global.System.Data.DataColumn("ItemUnitPriceInput", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPriceInput)
            Me.columnItemUnitPriceWithGST = New Global.System.Data.DataColumn("ItemUnitPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPriceWithGST)
            Me.columnItemUnitPriceWithoutGST = New Global.System.Data.DataColumn("ItemUnitPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemUnitPriceWithoutGST)
            Me.columnItemGrossTotalWithGST = New Global.System.Data.DataColumn("ItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotalWithGST)
            Me.columnItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("ItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGrossTotalWithoutGST)
            Me.columnItemDiscountAmountWithGST = New Global.System.Data.DataColumn("ItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmountWithGST)
            Me.columnItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("ItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmountWithoutGST)
            Me.columnItemTotalPriceWithGST = New Global.System.Data.DataColumn("ItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithGST)
            Me.columnItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("ItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithoutGST)
            Me.columnItemGSTAmount = New Global.System.Data.DataColumn("ItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTAmount)
            Me.columnItemLocalGSTAmount = New Global.System.Data.DataColumn("ItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTAmount)
            Me.columnItemLocalGrossTotalWithGST = New Global.System.Data.DataColumn("ItemLocalGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGrossTotalWithGST)
            Me.columnItemLocalGrossTotalWithoutGST = New Global.System.Data.DataColumn("ItemLocalGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGrossTotalWithoutGST)
            Me.columnItemLocalDiscountAmountWithGST = New Global.System.Data.DataColumn("ItemLocalDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalDiscountAmountWithGST)
            Me.columnItemLocalDiscountAmountWithoutGST = New Global.System.Data.DataColumn("ItemLocalDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalDiscountAmountWithoutGST)
            Me.columnItemLocalTotalPriceWithGST = New Global.System.Data.DataColumn("ItemLocalTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPriceWithGST)
            Me.columnItemLocalTotalPriceWithoutGST = New Global.System.Data.DataColumn("ItemLocalTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPriceWithoutGST)
            Me.columnDocumentIsGSTSelfBilled = New Global.System.Data.DataColumn("DocumentIsGSTSelfBilled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentIsGSTSelfBilled)
            Me.columnDocumentGSTSelfBilledApprovalNumber = New Global.System.Data.DataColumn("DocumentGSTSelfBilledApprovalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentGSTSelfBilledApprovalNumber)
            Me.columnImportDeclarationNumber = New Global.System.Data.DataColumn("ImportDeclarationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDeclarationNumber)
            Me.columnItemIsCapitalGoods = New Global.System.Data.DataColumn("ItemIsCapitalGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsCapitalGoods)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAccountNoItem = New Global.System.Data.DataColumn("AccountNoItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoItem)
            Me.columnAccountNoGST = New Global.System.Data.DataColumn("AccountNoGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGST)
            Me.columnAccountNoTrade = New Global.System.Data.DataColumn("AccountNoTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTrade)
            Me.columnAccountNoDiscount = New Global.System.Data.DataColumn("AccountNoDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDiscount)
            Me.columnAccountNoTax = New Global.System.Data.DataColumn("AccountNoTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTax)
            Me.columnAccountDescTrade = New Global.System.Data.DataColumn("AccountDescTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTrade)
            Me.columnAccountDescItem = New Global.System.Data.DataColumn("AccountDescItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescItem)
            Me.columnAccountDescGST = New Global.System.Data.DataColumn("AccountDescGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGST)
            Me.columnAccountDescDiscount = New Global.System.Data.DataColumn("AccountDescDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDiscount)
            Me.columnAccountDescTax = New Global.System.Data.DataColumn("AccountDescTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTax)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnIsDeferredGST = New Global.System.Data.DataColumn("IsDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeferredGST)
            Me.columnGSTDocumentDate = New Global.System.Data.DataColumn("GSTDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDocumentDate)
            Me.columnAccountNoDeferredGST = New Global.System.Data.DataColumn("AccountNoDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDeferredGST)
            Me.columnAccountDescDeferredGST = New Global.System.Data.DataColumn("AccountDescDeferredGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDeferredGST)
            Me.columnItemGSTAdjustmentAmount = New Global.System.Data.DataColumn("ItemGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTAdjustmentAmount)
            Me.columnItemGSTSystemAmount = New Global.System.Data.DataColumn("ItemGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTSystemAmount)
            Me.columnItemLocalGSTAdjustmentAmount = New Global.System.Data.DataColumn("ItemLocalGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTAdjustmentAmount)
            Me.columnItemLocalGSTSystemAmount = New Global.System.Data.DataColumn("ItemLocalGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTSystemAmount)
            Me.columnAcTariffID = New Global.System.Data.DataColumn("AcTariffID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTariffID)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusQuotationD", New Global.System.Data.DataColumn() {Me.columnAcSupQuickInvoiceDID}, true))
            Me.columnAcSupQuickInvoiceDID.AllowDBNull = false
            Me.columnAcSupQuickInvoiceDID.Unique = true
            Me.columnAcSupQuickInvoiceDID.Caption = "Record ID"
            Me.columnAcSupQuickInvoiceDID.MaxLength = 40
            Me.columnAcSupQuickInvoiceMID.AllowDBNull = false
            Me.columnAcSupQuickInvoiceMID.Caption = "Document Number"
            Me.columnAcSupQuickInvoiceMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcSupplierID.AllowDBNull = false
            Me.columnAcSupplierID.Caption = "Supplier ID"
            Me.columnAcSupplierID.MaxLength = 20
            Me.columnAcSupplierName.AllowDBNull = false
            Me.columnAcSupplierName.Caption = "Supplier Name"
            Me.columnAcSupplierName.MaxLength = 100
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnInvoiceDocumentDate.Caption = "Invoice Date"
            Me.columnInvoiceDocumentNumber.AllowDBNull = false
            Me.columnInvoiceDocumentNumber.Caption = "Invoice Number"
            Me.columnInvoiceDocumentNumber.MaxLength = 20
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcTermDesc.AllowDBNull = false
            Me.columnAcTermDesc.Caption = "Term Description"
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnItemUnitPrice.AllowDBNull = false
            Me.columnItemUnitPrice.Caption = "Unit Price*"
            Me.columnItemQuantity.AllowDBNull = false
            Me.columnItemQuantity.Caption = "Quantity"
            Me.columnItemGrossTotal.AllowDBNull = false
            Me.columnItemGrossTotal.Caption = "Gross Total"
            Me.columnItemDiscountType.Caption = "Discount"
            Me.columnItemDiscountType.MaxLength = 20
            Me.columnItemDiscountAmount.AllowDBNull = false
            Me.columnItemDiscountAmount.Caption = "Discount Amount"
            Me.columnItemTotalPrice.AllowDBNull = false
            Me.columnItemTotalPrice.Caption = "Total Price"
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnAcCurrencyDesc.AllowDBNull = false
            Me.columnAcCurrencyDesc.Caption = "Currency Description"
            Me.columnAcCurrencyDesc.MaxLength = 100
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemLocalGrossTotal.AllowDBNull = false
            Me.columnItemLocalGrossTotal.Caption = "Local Gross Total"
            Me.columnItemLocalDiscountAmount.AllowDBNull = false
            Me.columnItemLocalDiscountAmount.Caption = "Local Discount Amount"
            Me.columnItemLocalTotalPrice.AllowDBNull = false
            Me.columnItemLocalTotalPrice.Caption = "Local Total Price"
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnItemRemark3.Caption = "Remark 3"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnItemTaxInput.Caption = "Tax Input"
            Me.columnItemTaxInput.MaxLength = 20
            Me.columnItemTaxAmount.AllowDBNull = false
            Me.columnItemTaxAmount.Caption = "Tax Amount"
            Me.columnItemLocalTaxAmount.AllowDBNull = false
            Me.columnItemLocalTaxAmount.Caption = "Local Tax Amount"
            Me.columnAcTaxID.Caption = "GST Code"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnItemIsGSTInclusive.AllowDBNull = false
            Me.columnItemIsGSTInclusive.Caption = "Price Inclusive GST"
            Me.columnItemIsGSTInclusive.MaxLength = 1
            Me.columnItemGSTPercent.AllowDBNull = false
            Me.columnItemGSTPercent.Caption = "GST Percent"
            Me.columnItemUnitPriceInput.AllowDBNull = false
            Me.columnItemUnitPriceInput.Caption = "Unit Price"
            Me.columnItemUnitPriceWithGST.AllowDBNull = false
            Me.columnItemUnitPriceWithGST.Caption = "Unit Price (With GST)"
            Me.columnItemUnitPriceWithoutGST.AllowDBNull = false
            Me.columnItemUnitPriceWithoutGST.Caption = "Unit Price (Without GST)"
            Me.columnItemGrossTotalWithGST.AllowDBNull = false
            Me.columnItemGrossTotalWithGST.Caption = "Gross Total (With GST)"
            Me.columnItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnItemGrossTotalWithoutGST.Caption = "Gross Total (Without GST)"
            Me.columnItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithGST.Caption = "Discount Amount (With GST)"
            Me.columnItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemDiscountAmountWithoutGST.Caption = "Discount Amount (Without GST)"
            Me.columnItemTotalPriceWithGST.AllowDBNull = false
            Me.columnItemTotalPriceWithGST.Caption = "Total Price (With GST)"
            Me.columnItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemTotalPriceWithoutGST.Caption = "Total Price (Without GST)"
            Me.columnItemGSTAmount.AllowDBNull = false
            Me.columnItemGSTAmount.Caption = "GST Amount"
            Me.columnItemLocalGSTAmount.AllowDBNull = false
            Me.columnItemLocalGSTAmount.Caption = "Local GST Amount"
            Me.columnItemLocalGrossTotalWithGST.AllowDBNull = false
            Me.columnItemLocalGrossTotalWithGST.Caption = "Local Gross Total (With GST)"
            Me.columnItemLocalGrossTotalWithoutGST.AllowDBNull = false
            Me.columnItemLocalGrossTotalWithoutGST.Caption = "Local Gross Total (Without GST)"
            Me.columnItemLocalDiscountAmountWithGST.AllowDBNull = false
            Me.columnItemLocalDiscountAmountWithGST.Caption = "Local Discount Amount (With GST)"
            Me.columnItemLocalDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnItemLocalDiscountAmountWithoutGST.Caption = "Local Discount Amount (Without GST)"
            Me.columnItemLocalTotalPriceWithGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithGST.Caption = "Local Total Price (With GST)"
            Me.columnItemLocalTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithoutGST.Caption = "Local Total Price (Without GST)"
            Me.columnDocumentIsGSTSelfBilled.AllowDBNull = false
            Me.columnDocumentIsGSTSelfBilled.Caption = "Is GST Self-Billed Invoice"
            Me.columnDocumentIsGSTSelfBilled.MaxLength = 1
            Me.columnDocumentGSTSelfBilledApprovalNumber.Caption = "RMCD Approval Number (Self-Billed)"
            Me.columnDocumentGSTSelfBilledApprovalNumber.MaxLength = 30
            Me.columnImportDeclarationNumber.Caption = "Import Declaration Number"
            Me.columnImportDeclarationNumber.MaxLength = 30
            Me.columnItemIsCapitalGoods.AllowDBNull = false
            Me.columnItemIsCapitalGoods.Caption = "Is Capital Goods"
            Me.columnItemIsCapitalGoods.MaxLength = 1
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAccountNoItem.AllowDBNull = false
            Me.columnAccountNoItem.Caption = "Account Number (Item)"
            Me.columnAccountNoItem.MaxLength = 20
            Me.columnAccountNoGST.AllowDBNull = false
            Me.columnAccountNoGST.Caption = "Account Number (GST)"
            Me.columnAccountNoGST.MaxLength = 20
            Me.columnAccountNoTrade.AllowDBNull = false
            Me.columnAccountNoTrade.Caption = "Account Number (Trade Creditor Control)"
            Me.columnAccountNoTrade.MaxLength = 20
            Me.columnAccountNoDiscount.AllowDBNull = false
            Me.columnAccountNoDiscount.Caption = "Account Number (Purchase Discount)"
            Me.columnAccountNoDiscount.MaxLength = 20
            Me.columnAccountNoTax.AllowDBNull = false
            Me.columnAccountNoTax.Caption = "Account Number (Purchase Tax)"
            Me.columnAccountNoTax.MaxLength = 20
            Me.columnAccountDescTrade.AllowDBNull = false
            Me.columnAccountDescTrade.Caption = "Account Description (Trade Creditor Control)"
            Me.columnAccountDescTrade.MaxLength = 100
            Me.columnAccountDescItem.AllowDBNull = false
            Me.columnAccountDescItem.Caption = "Account Description (Item)"
            Me.columnAccountDescItem.MaxLength = 100
            Me.columnAccountDescGST.AllowDBNull = false
            Me.columnAccountDescGST.Caption = "Account Description (GST)"
            Me.columnAccountDescGST.MaxLength = 100
            Me.columnAccountDescDiscount.AllowDBNull = false
            Me.columnAccountDescDiscount.Caption = "Account Description (Purchase Discount)"
            Me.columnAccountDescDiscount.MaxLength = 100
            Me.columnAccountDescTax.AllowDBNull = false
            Me.columnAccountDescTax.Caption = "Account Description (Purchase Tax)"
            Me.columnAccountDescTax.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnIsDeferredGST.AllowDBNull = false
            Me.columnIsDeferredGST.Caption = "Is Deferred GST"
            Me.columnIsDeferredGST.MaxLength = 1
            Me.columnGSTDocumentDate.AllowDBNull = false
            Me.columnGSTDocumentDate.Caption = "GST Date"
            Me.columnAccountNoDeferredGST.Caption = "Account Number (Deferred GST)"
            Me.columnAccountNoDeferredGST.MaxLength = 20
            Me.columnAccountDescDeferredGST.Caption = "Account Description (Deferred GST)"
            Me.columnAccountDescDeferredGST.MaxLength = 100
            Me.columnItemGSTAdjustmentAmount.AllowDBNull = false
            Me.columnItemGSTAdjustmentAmount.Caption = "GST Adjustment Amount"
            Me.columnItemGSTSystemAmount.AllowDBNull = false
            Me.columnItemGSTSystemAmount.Caption = "GST Amount (System)"
            Me.columnItemLocalGSTAdjustmentAmount.AllowDBNull = false
            Me.columnItemLocalGSTAdjustmentAmount.Caption = "GST Adjustment Amount (Local)"
            Me.columnItemLocalGSTSystemAmount.AllowDBNull = false
            Me.columnItemLocalGSTSystemAmount.Caption = "Local GST Amount (System)"
            Me.columnAcTariffID.Caption = "Tariff ID"
            Me.columnAcTariffID.MaxLength = 20
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Cert Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupQuickInvoiceDRow() As AcSupQuickInvoiceDRow
            Return CType(Me.NewRow,AcSupQuickInvoiceDRow)
        End Function
        
    End Class
    
End Class

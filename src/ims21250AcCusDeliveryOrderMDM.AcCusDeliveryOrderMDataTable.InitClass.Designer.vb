Option Strict Off
Option Explicit On

Partial Public Class ims21250AcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDeliveryOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusDeliveryOrderMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusDeliveryOrderMID = New Global.System.Data.DataColumn("AcCusDeliveryOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusDeliveryOrderMID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDeliveryDate = New Global.System.Data.DataColumn("DeliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryDate)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
            Me.columnIsConsignmentINStockOnly = New Global.System.Data.DataColumn("IsConsignmentINStockOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsConsignmentINStockOnly)
            Me.columnDocumentItemGrossTotal = New Global.System.Data.DataColumn("DocumentItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotal)
            Me.columnDocumentItemDiscountTotal = New Global.System.Data.DataColumn("DocumentItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountTotal)
            Me.columnDocumentItemTotalPrice = New Global.System.Data.DataColumn("DocumentItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPrice)
            Me.columnDocumentDiscountType = New Global.System.Data.DataColumn("DocumentDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountType)
            Me.columnDocumentDiscountAmount = New Global.System.Data.DataColumn("DocumentDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmount)
            Me.columnDocumentNetAmount = New Global.System.Data.DataColumn("DocumentNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNetAmount)
            Me.columnDocumentCentBalance = New Global.System.Data.DataColumn("DocumentCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCentBalance)
            Me.columnDocumentFinalAmount = New Global.System.Data.DataColumn("DocumentFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentFinalAmount)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDocumentLocalItemTotalPrice = New Global.System.Data.DataColumn("DocumentLocalItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPrice)
            Me.columnDocumentLocalDiscountAmount = New Global.System.Data.DataColumn("DocumentLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountAmount)
            Me.columnDocumentLocalNetAmount = New Global.System.Data.DataColumn("DocumentLocalNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalNetAmount)
            Me.columnDocumentLocalCentBalance = New Global.System.Data.DataColumn("DocumentLocalCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalCentBalance)
            Me.columnDocumentLocalFinalAmount = New Global.System.Data.DataColumn("DocumentLocalFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalFinalAmount)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            Me.columnIsCancel = New Global.System.Data.DataColumn("IsCancel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancel)
            Me.columnDocumentYourReference = New Global.System.Data.DataColumn("DocumentYourReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentYourReference)
            Me.columnShipToRemark = New Global.System.Data.DataColumn("ShipToRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToRemark)
            Me.columnShipToShipVia = New Global.System.Data.DataColumn("ShipToShipVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToShipVia)
            Me.columnShipToAddress1 = New Global.System.Data.DataColumn("ShipToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress1)
            Me.columnShipToAddress2 = New Global.System.Data.DataColumn("ShipToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress2)
            Me.columnShipToAddress3 = New Global.System.Data.DataColumn("ShipToAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress3)
            Me.columnShipToAddress4 = New Global.System.Data.DataColumn("ShipToAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress4)
            Me.columnShipToPhone1 = New Global.System.Data.DataColumn("ShipToPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone1)
            Me.columnShipToPhone2 = New Global.System.Data.DataColumn("ShipToPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone2)
            Me.columnShipToFax = New Global.System.Data.DataColumn("ShipToFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToFax)
            Me.columnShipToContact1 = New Global.System.Data.DataColumn("ShipToContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact1)
            Me.columnShipToContact2 = New Global.System.Data.DataColumn("ShipToContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact2)
            Me.columnShipToAttention = New Global.System.Data.DataColumn("ShipToAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAttention)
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
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcSalesmanName = New Global.System.Data.DataColumn("AcSalesmanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnIsOutstanding = New Global.System.Data.DataColumn("IsOutstanding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOutstanding)
            Me.columnIsEnableGST = New Global.System.Data.DataColumn("IsEnableGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGST)
            Me.columnDocumentItemGrossTotalWithGST = New Global.System.Data.DataColumn("DocumentItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotalWithGST)
            Me.columnDocumentItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("DocumentItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotalWithoutGST)
            Me.columnDocumentItemDiscountAmountWithGST = New Global.System.Data.DataColumn("DocumentItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountAmountWithGST)
            Me.columnDocumentItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("DocumentItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountAmountWithoutGST)
            Me.columnDocumentItemTotalPriceWithGST = New Global.System.Data.DataColumn("DocumentItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithGST)
            Me.columnDocumentItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("DocumentItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithoutGST)
            Me.columnDocumentItemGSTAmount = New Global.System.Data.DataColumn("DocumentItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTAmount)
            Me.columnDocumentItemLocalGSTAmount = New Global.System.Data.DataColumn("DocumentItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTAmount)
            Me.columnDocumentLocalItemGrossTotal = New Global.System.Data.DataColumn("DocumentLocalItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotal)
            Me.columnDocumentLocalItemGrossTotalWithGST = New Global.System.Data.DataColumn("DocumentLocalItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotalWithGST)
            Me.columnDocumentLocalItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("DocumentLocalItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotalWithoutGST)
            Me.columnDocumentLocalItemDiscountTotalWithGST = New Global.System.Data.DataColumn("DocumentLocalItemDiscountTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotalWithGST)
            Me.columnDocumentLocalItemDiscountTotalWithoutGST = New Global.System.Data.DataColumn("DocumentLocalItemDiscountTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotalWithoutGST)
            Me.columnAccountNoTrade = New Global.System.Data.DataColumn("AccountNoTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTrade)
            Me.columnAccountNoDiscount = New Global.System.Data.DataColumn("AccountNoDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDiscount)
            Me.columnAccountNoTax = New Global.System.Data.DataColumn("AccountNoTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTax)
            Me.columnAccountDescTrade = New Global.System.Data.DataColumn("AccountDescTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTrade)
            Me.columnAccountDescTax = New Global.System.Data.DataColumn("AccountDescTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTax)
            Me.columnAccountDescDiscount = New Global.System.Data.DataColumn("AccountDescDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDiscount)
            Me.columnAcCountryID = New Global.System.Data.DataColumn("AcCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCountryID)
            Me.columnAcCountryName = New Global.System.Data.DataColumn("AcCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCountryName)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnIsRoundCent = New Global.System.Data.DataColumn("IsRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRoundCent)
            Me.columnExportDeclarationNumber = New Global.System.Data.DataColumn("ExportDeclarationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExportDeclarationNumber)
            Me.columnSubCompanyIsImport = New Global.System.Data.DataColumn("SubCompanyIsImport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCompanyIsImport)
            Me.columnSubCompanyActionBy = New Global.System.Data.DataColumn("SubCompanyActionBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCompanyActionBy)
            Me.columnSubCompanyActionDate = New Global.System.Data.DataColumn("SubCompanyActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCompanyActionDate)
            Me.columnIsAllowExceedCreditLimit = New Global.System.Data.DataColumn("IsAllowExceedCreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditLimit)
            Me.columnIsAllowExceedCreditTerm = New Global.System.Data.DataColumn("IsAllowExceedCreditTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditTerm)
            Me.columnLocalCreditLimit = New Global.System.Data.DataColumn("LocalCreditLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCreditLimit)
            Me.columnLocalBalanceAmount = New Global.System.Data.DataColumn("LocalBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalBalanceAmount)
            Me.columnLongestOutstandingDate = New Global.System.Data.DataColumn("LongestOutstandingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongestOutstandingDate)
            Me.columnLongestOustandingDays = New Global.System.Data.DataColumn("LongestOustandingDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongestOustandingDays)
            Me.columnIsExceedCreditTerm = New Global.System.Data.DataColumn("IsExceedCreditTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExceedCreditTerm)
            Me.columnIsExceedCreditLimit = New Global.System.Data.DataColumn("IsExceedCreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExceedCreditLimit)
            Me.columnTermDays = New Global.System.Data.DataColumn("TermDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDays)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnAcShippingMethodID = New Global.System.Data.DataColumn("AcShippingMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShippingMethodID)
            Me.columnAcShippingMethodDesc = New Global.System.Data.DataColumn("AcShippingMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShippingMethodDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusDeliveryOrderM", New Global.System.Data.DataColumn() {Me.columnAcCusDeliveryOrderMID}, true))
            Me.columnAcCusDeliveryOrderMID.AllowDBNull = false
            Me.columnAcCusDeliveryOrderMID.Unique = true
            Me.columnAcCusDeliveryOrderMID.Caption = "Document Number"
            Me.columnAcCusDeliveryOrderMID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDeliveryDate.AllowDBNull = false
            Me.columnDeliveryDate.Caption = "Delivery Date"
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.Caption = "Salesman ID"
            Me.columnAcSalesmanID.MaxLength = 20
            Me.columnIsConsignmentINStockOnly.AllowDBNull = false
            Me.columnIsConsignmentINStockOnly.Caption = "Is Consignment IN Stock Only"
            Me.columnIsConsignmentINStockOnly.MaxLength = 1
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemGrossTotal.Caption = "Item Gross Total"
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.Caption = "Item Discount Total"
            Me.columnDocumentItemTotalPrice.AllowDBNull = false
            Me.columnDocumentItemTotalPrice.Caption = "Item Total Price"
            Me.columnDocumentDiscountType.Caption = "Discount"
            Me.columnDocumentDiscountType.MaxLength = 20
            Me.columnDocumentDiscountAmount.AllowDBNull = false
            Me.columnDocumentDiscountAmount.Caption = "DiscountAmount"
            Me.columnDocumentNetAmount.AllowDBNull = false
            Me.columnDocumentNetAmount.Caption = "NetAmount"
            Me.columnDocumentCentBalance.AllowDBNull = false
            Me.columnDocumentCentBalance.Caption = "CentBalance"
            Me.columnDocumentFinalAmount.AllowDBNull = false
            Me.columnDocumentFinalAmount.Caption = "Final Amount"
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnCurrencyRate.Caption = "Currency Rate"
            Me.columnDocumentLocalItemTotalPrice.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPrice.Caption = "Local Item Total Price"
            Me.columnDocumentLocalDiscountAmount.AllowDBNull = false
            Me.columnDocumentLocalDiscountAmount.Caption = "Local Discount Amount"
            Me.columnDocumentLocalNetAmount.AllowDBNull = false
            Me.columnDocumentLocalNetAmount.Caption = "Local Net Amount"
            Me.columnDocumentLocalCentBalance.AllowDBNull = false
            Me.columnDocumentLocalCentBalance.Caption = "Local Cent Balance"
            Me.columnDocumentLocalFinalAmount.AllowDBNull = false
            Me.columnDocumentLocalFinalAmount.Caption = "Local Final Amount"
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 50
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Note"
            Me.columnIsCancel.AllowDBNull = false
            Me.columnIsCancel.Caption = "Is Cancelled"
            Me.columnIsCancel.MaxLength = 1
            Me.columnDocumentYourReference.Caption = "Your Reference"
            Me.columnDocumentYourReference.MaxLength = 100
            Me.columnShipToRemark.Caption = "Ship To Remark"
            Me.columnShipToRemark.MaxLength = 100
            Me.columnShipToShipVia.Caption = "Ship To Ship Via"
            Me.columnShipToShipVia.MaxLength = 20
            Me.columnShipToAddress1.Caption = "Ship To Address 1"
            Me.columnShipToAddress2.Caption = "Ship To Address 2"
            Me.columnShipToAddress2.MaxLength = 100
            Me.columnShipToAddress3.Caption = "Ship To Address 3"
            Me.columnShipToAddress3.MaxLength = 100
            Me.columnShipToAddress4.Caption = "Ship To Address 4"
            Me.columnShipToAddress4.MaxLength = 100
            Me.columnShipToPhone1.Caption = "Ship To Phone 1"
            Me.columnShipToPhone1.MaxLength = 100
            Me.columnShipToPhone2.Caption = "Ship To Phone 2"
            Me.columnShipToPhone2.MaxLength = 100
            Me.columnShipToFax.Caption = "Ship To Fax"
            Me.columnShipToFax.MaxLength = 100
            Me.columnShipToContact1.Caption = "Ship To Contact 1"
            Me.columnShipToContact1.MaxLength = 100
            Me.columnShipToContact2.Caption = "Ship To Contact 2"
            Me.columnShipToContact2.MaxLength = 100
            Me.columnShipToAttention.Caption = "Ship To Attention"
            Me.columnShipToAttention.MaxLength = 100
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCustomerName.AllowDBNull = false
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAcTermDesc.AllowDBNull = false
            Me.columnAcTermDesc.Caption = "Term Description"
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnAcSalesmanName.AllowDBNull = false
            Me.columnAcSalesmanName.Caption = "Salesman Name"
            Me.columnAcSalesmanName.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnIsOutstanding.Caption = "Is Outstanding"
            Me.columnIsOutstanding.MaxLength = 1
            Me.columnIsEnableGST.AllowDBNull = false
            Me.columnIsEnableGST.Caption = "Is Enable GST"
            Me.columnIsEnableGST.MaxLength = 1
            Me.columnDocumentItemGrossTotalWithGST.AllowDBNull = false
            Me.columnDocumentItemGrossTotalWithGST.Caption = "Item Gross Total (With Tax)"
            Me.columnDocumentItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentItemGrossTotalWithoutGST.Caption = "Item Gross Total (Without Tax)"
            Me.columnDocumentItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnDocumentItemDiscountAmountWithGST.Caption = "Item Discount Total (With Tax)"
            Me.columnDocumentItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnDocumentItemDiscountAmountWithoutGST.Caption = "Item Discount Total (Without Tax)"
            Me.columnDocumentItemTotalPriceWithGST.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithGST.Caption = "Item Total Price (With Tax)"
            Me.columnDocumentItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithoutGST.Caption = "Item Total Price (Without Tax)"
            Me.columnDocumentItemGSTAmount.AllowDBNull = false
            Me.columnDocumentItemGSTAmount.Caption = "Total Tax Amount"
            Me.columnDocumentItemLocalGSTAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTAmount.Caption = "Total Tax Amount (Local)"
            Me.columnDocumentLocalItemGrossTotal.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotal.Caption = "Local Item Gross Total"
            Me.columnDocumentLocalItemGrossTotalWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotalWithGST.Caption = "Local Item Gross Total (With Tax)"
            Me.columnDocumentLocalItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotalWithoutGST.Caption = "Local Item Gross Total (Without Tax)"
            Me.columnDocumentLocalItemDiscountTotalWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotalWithGST.Caption = "Local Item Discount Total (With Tax)"
            Me.columnDocumentLocalItemDiscountTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotalWithoutGST.Caption = "Local Item Discount Total (Without Tax)"
            Me.columnAccountNoTrade.AllowDBNull = false
            Me.columnAccountNoTrade.Caption = "Account Number (Trade Debtor Control)"
            Me.columnAccountNoTrade.MaxLength = 20
            Me.columnAccountNoDiscount.AllowDBNull = false
            Me.columnAccountNoDiscount.Caption = "Account Number (Sales Discount)"
            Me.columnAccountNoDiscount.MaxLength = 20
            Me.columnAccountNoTax.AllowDBNull = false
            Me.columnAccountNoTax.Caption = "Account Number (Sales Tax)"
            Me.columnAccountNoTax.MaxLength = 20
            Me.columnAccountDescTrade.AllowDBNull = false
            Me.columnAccountDescTrade.Caption = "Account Description (Trade Debtor Control)"
            Me.columnAccountDescTrade.MaxLength = 100
            Me.columnAccountDescTax.AllowDBNull = false
            Me.columnAccountDescTax.Caption = "Account Description (Sales Tax)"
            Me.columnAccountDescTax.MaxLength = 100
            Me.columnAccountDescDiscount.AllowDBNull = false
            Me.columnAccountDescDiscount.Caption = "Account Description (Sales Discount)"
            Me.columnAccountDescDiscount.MaxLength = 100
            Me.columnAcCountryID.Caption = "Export To Country"
            Me.columnAcCountryID.MaxLength = 20
            Me.columnAcCountryName.Caption = "Country Name"
            Me.columnAcCountryName.MaxLength = 100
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
            Me.columnIsRoundCent.AllowDBNull = false
            Me.columnIsRoundCent.Caption = "Round Cent"
            Me.columnIsRoundCent.MaxLength = 1
            Me.columnExportDeclarationNumber.Caption = "Export Declaration Number"
            Me.columnExportDeclarationNumber.MaxLength = 30
            Me.columnSubCompanyIsImport.Caption = "Sub Company - Imported"
            Me.columnSubCompanyIsImport.MaxLength = 1
            Me.columnSubCompanyActionBy.Caption = "Sub Company - Action By"
            Me.columnSubCompanyActionBy.MaxLength = 100
            Me.columnSubCompanyActionDate.Caption = "Sub Company - Action Date"
            Me.columnIsAllowExceedCreditLimit.Caption = "Allowed Exceed Credit Limit"
            Me.columnIsAllowExceedCreditLimit.MaxLength = 1
            Me.columnIsAllowExceedCreditTerm.Caption = "Allowed Exceed Credit Term"
            Me.columnIsAllowExceedCreditTerm.MaxLength = 1
            Me.columnLocalCreditLimit.Caption = "Local Credit Limit"
            Me.columnLocalBalanceAmount.Caption = "Local Outstanding Amount"
            Me.columnLongestOutstandingDate.Caption = "Longest Outstanding Date"
            Me.columnLongestOustandingDays.Caption = "Longest Oustanding Days"
            Me.columnIsExceedCreditTerm.Caption = "Exceed Credit Term"
            Me.columnIsExceedCreditTerm.MaxLength = 1
            Me.columnIsExceedCreditLimit.Caption = "Exceed Credit Limit"
            Me.columnIsExceedCreditLimit.MaxLength = 1
            Me.columnTermDays.Caption = "Term Days"
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Is Enable SLT"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Is Enable SVT"
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Cert Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnAcShippingMethodID.Caption = "Shipping Method ID"
            Me.columnAcShippingMethodID.MaxLength = 20
            Me.columnAcShippingMethodDesc.Caption = "Shipping Method Description"
            Me.columnAcShippingMethodDesc.MaxLength = 100
        End Sub
        
    End Class
    
End Class

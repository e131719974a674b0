Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusInvoiceMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusInvoiceMID = New Global.System.Data.DataColumn("AcCusInvoiceMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusInvoiceMID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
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
            Me.columnIsDepositTransaction = New Global.System.Data.DataColumn("IsDepositTransaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDepositTransaction)
            Me.columnAcCusSalesOrderMID = New Global.System.Data.DataColumn("AcCusSalesOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusSalesOrderMID)
            Me.columnDocumentLocalMatchAmount = New Global.System.Data.DataColumn("DocumentLocalMatchAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalMatchAmount)
            Me.columnDocumentLocalBalanceAmount = New Global.System.Data.DataColumn("DocumentLocalBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalBalanceAmount)
            Me.columnMatchDocumentNumber = New Global.System.Data.DataColumn("MatchDocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNumber)
            Me.columnIsRoundCent = New Global.System.Data.DataColumn("IsRoundCent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRoundCent)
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
            Me.columnAcCustomerNickName = New Global.System.Data.DataColumn("AcCustomerNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerNickName)
            Me.columnExportDeclarationNumber = New Global.System.Data.DataColumn("ExportDeclarationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExportDeclarationNumber)
            Me.columnDocumentCurrencyMatchAmount = New Global.System.Data.DataColumn("DocumentCurrencyMatchAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCurrencyMatchAmount)
            Me.columnDocumentCurrencyBalanceAmount = New Global.System.Data.DataColumn("DocumentCurrencyBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCurrencyBalanceAmount)
            Me.columnSubCompanyIsImport = New Global.System.Data.DataColumn("SubCompanyIsImport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCompanyIsImport)
            Me.columnSubCompanyActionBy = New Global.System.Data.DataColumn("SubCompanyActionBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCompanyActionBy)
            Me.columnSubCompanyActionDate = New Global.System.Data.DataColumn("SubCompanyActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCompanyActionDate)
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
            Me.columnIsEnableEInvoiceMYS = New Global.System.Data.DataColumn("IsEnableEInvoiceMYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableEInvoiceMYS)
            Me.columnAcEInvoiceDocumentFlowID = New Global.System.Data.DataColumn("AcEInvoiceDocumentFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentFlowID)
            Me.columnAcEInvoiceDocumentStatusID = New Global.System.Data.DataColumn("AcEInvoiceDocumentStatusID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentStatusID)
            Me.columnAcEInvoiceDocumentOverallStatusID = New Global.System.Data.DataColumn("AcEInvoiceDocumentOverallStatusID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallStatusID)
            Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom = New Global.System.Data.DataColumn("ConsolidatedEInvoiceEligibleSubmitDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom)
            Me.columnConsolidatedEInvoiceEligibleSubmitDateTo = New Global.System.Data.DataColumn("ConsolidatedEInvoiceEligibleSubmitDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidatedEInvoiceEligibleSubmitDateTo)
            Me.columnConsolidatedEInvoiceScheduledSubmitDate = New Global.System.Data.DataColumn("ConsolidatedEInvoiceScheduledSubmitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidatedEInvoiceScheduledSubmitDate)
            Me.columnEInvoiceEligibleSubmitDateFrom = New Global.System.Data.DataColumn("EInvoiceEligibleSubmitDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleSubmitDateFrom)
            Me.columnEInvoiceEligibleSubmitDateTo = New Global.System.Data.DataColumn("EInvoiceEligibleSubmitDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleSubmitDateTo)
            Me.columnEInvoiceEligibleScheduledSubmitDate = New Global.System.Data.DataColumn("EInvoiceEligibleScheduledSubmitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleScheduledSubmitDate)
            Me.columnEInvoiceEligibleRequestRejectDateFrom = New Global.System.Data.DataColumn("EInvoiceEligibleRequestRejectDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleRequestRejectDateFrom)
            Me.columnEInvoiceEligibleRequestRejectDateTo = New Global.System.Data.DataColumn("EInvoiceEligibleRequestRejectDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleRequestRejectDateTo)
            Me.columnEInvoiceEligibleCancelDateFrom = New Global.System.Data.DataColumn("EInvoiceEligibleCancelDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleCancelDateFrom)
            Me.columnEInvoiceEligibleCancelDateTo = New Global.System.Data.DataColumn("EInvoiceEligibleCancelDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleCancelDateTo)
            Me.columnIsConsolidatedEInvoice = New Global.System.Data.DataColumn("IsConsolidatedEInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsConsolidatedEInvoice)
            Me.columnEInvoiceDocumentNumber_Consolidated = New Global.System.Data.DataColumn("EInvoiceDocumentNumber_Consolidated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentNumber_Consolidated)
            Me.columnEInvoiceRegName_Supplier = New Global.System.Data.DataColumn("EInvoiceRegName_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegName_Supplier)
            Me.columnEInvoiceRegName_Buyer = New Global.System.Data.DataColumn("EInvoiceRegName_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegName_Buyer)
            Me.columnEInvoiceRegTIN_Supplier = New Global.System.Data.DataColumn("EInvoiceRegTIN_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTIN_Supplier)
            Me.columnEInvoiceRegNumber_Supplier = New Global.System.Data.DataColumn("EInvoiceRegNumber_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_Supplier)
            Me.columnEInvoiceSupplierRegType = New Global.System.Data.DataColumn("EInvoiceSupplierRegType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSupplierRegType)
            Me.columnEInvoiceRegSSTNumber_Supplier = New Global.System.Data.DataColumn("EInvoiceRegSSTNumber_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegSSTNumber_Supplier)
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier = New Global.System.Data.DataColumn("EInvoiceRegTourismTaxRegNumber_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTourismTaxRegNumber_Supplier)
            Me.columnEInvoiceRegEmail_Supplier = New Global.System.Data.DataColumn("EInvoiceRegEmail_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegEmail_Supplier)
            Me.columnAcEInvoiceSupplierMSICID_Supplier = New Global.System.Data.DataColumn("AcEInvoiceSupplierMSICID_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceSupplierMSICID_Supplier)
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier = New Global.System.Data.DataColumn("EInvoiceRegBusinessActivityDescription_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegBusinessActivityDescription_Supplier)
            Me.columnEInvoiceRegTIN_Buyer = New Global.System.Data.DataColumn("EInvoiceRegTIN_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTIN_Buyer)
            Me.columnEInvoiceRegNumber_Buyer = New Global.System.Data.DataColumn("EInvoiceRegNumber_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_Buyer)
            Me.columnEInvoiceBuyerRegType = New Global.System.Data.DataColumn("EInvoiceBuyerRegType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBuyerRegType)
            Me.columnEInvoiceRegSSTNumber_Buyer = New Global.System.Data.DataColumn("EInvoiceRegSSTNumber_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegSSTNumber_Buyer)
            Me.columnEInvoiceRegEmail_Buyer = New Global.System.Data.DataColumn("EInvoiceRegEmail_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegEmail_Buyer)
            Me.columnEInvoiceAddressLine0_Supplier = New Global.System.Data.DataColumn("EInvoiceAddressLine0_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine0_Supplier)
            Me.columnEInvoiceAddressLine1_Supplier = New Global.System.Data.DataColumn("EInvoiceAddressLine1_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine1_Supplier)
            Me.columnEInvoiceAddressLine2_Supplier = New Global.System.Data.DataColumn("EInvoiceAddressLine2_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine2_Supplier)
            Me.columnEInvoiceAddressPostalZone_Supplier = New Global.System.Data.DataColumn("EInvoiceAddressPostalZone_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressPostalZone_Supplier)
            Me.columnEInvoiceAddressCityName_Supplier = New Global.System.Data.DataColumn("EInvoiceAddressCityName_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressCityName_Supplier)
            Me.columnAcEInvoiceAddressStateID_Supplier = New Global.System.Data.DataColumn("AcEInvoiceAddressStateID_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID_Supplier)
            Me.columnAcEInvoiceAddressCountryID_Supplier = New Global.System.Data.DataColumn("AcEInvoiceAddressCountryID_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID_Supplier)
            Me.columnEInvoiceAddressLine0_Buyer = New Global.System.Data.DataColumn("EInvoiceAddressLine0_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine0_Buyer)
            Me.columnEInvoiceAddressLine1_Buyer = New Global.System.Data.DataColumn("EInvoiceAddressLine1_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine1_Buyer)
            Me.columnEInvoiceAddressLine2_Buyer = New Global.System.Data.DataColumn("EInvoiceAddressLine2_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine2_Buyer)
            Me.columnEInvoiceAddressPostalZone_Buyer = New Global.System.Data.DataColumn("EInvoiceAddressPostalZone_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressPostalZone_Buyer)
            Me.columnEInvoiceAddressCityName_Buyer = New Global.System.Data.DataColumn("EInvoiceAddressCityName_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressCityName_Buyer)
            Me.columnAcEInvoiceAddressStateID_Buyer = New Global.System.Data.DataColumn("AcEInvoiceAddressStateID_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID_Buyer)
            Me.columnAcEInvoiceAddressCountryID_Buyer = New Global.System.Data.DataColumn("AcEInvoiceAddressCountryID_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID_Buyer)
            Me.columnEInvoiceRegContactNumber_Supplier = New Global.System.Data.DataColumn("EInvoiceRegContactNumber_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegContactNumber_Supplier)
            Me.columnEInvoiceRegContactNumber_Buyer = New Global.System.Data.DataColumn("EInvoiceRegContactNumber_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegContactNumber_Buyer)
            Me.columnEInvoiceVersion = New Global.System.Data.DataColumn("EInvoiceVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceVersion)
            Me.columnAcEInvoiceDocumentTypeID = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeID)
            Me.columnEInvoiceDocumentNumber = New Global.System.Data.DataColumn("EInvoiceDocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentNumber)
            Me.columnEInvoiceValidationUUID_Original = New Global.System.Data.DataColumn("EInvoiceValidationUUID_Original", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationUUID_Original)
            Me.columnEInvoiceCancelReason = New Global.System.Data.DataColumn("EInvoiceCancelReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCancelReason)
            Me.columnEInvoiceDate = New Global.System.Data.DataColumn("EInvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDate)
            Me.columnEInvoiceDateTime = New Global.System.Data.DataColumn("EInvoiceDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDateTime)
            Me.columnEInvoiceIssuerDigitalSignature = New Global.System.Data.DataColumn("EInvoiceIssuerDigitalSignature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIssuerDigitalSignature)
            Me.columnAcEInvoiceCurrencyID = New Global.System.Data.DataColumn("AcEInvoiceCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID)
            Me.columnEInvoiceCurrencyRate = New Global.System.Data.DataColumn("EInvoiceCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCurrencyRate)
            Me.columnAcEInvoiceBillingFrequencyID = New Global.System.Data.DataColumn("AcEInvoiceBillingFrequencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceBillingFrequencyID)
            Me.columnEInvoiceBillingPeriodStartDate = New Global.System.Data.DataColumn("EInvoiceBillingPeriodStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBillingPeriodStartDate)
            Me.columnEInvoiceBillingPeriodEndDate = New Global.System.Data.DataColumn("EInvoiceBillingPeriodEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBillingPeriodEndDate)
            Me.columnAcEInvoiceItemTaxTypeID_Document = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeID_Document", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID_Document)
            Me.columnEInvoiceDocumentTaxAmountPerTaxType = New Global.System.Data.DataColumn("EInvoiceDocumentTaxAmountPerTaxType", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentTaxAmountPerTaxType)
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType = New Global.System.Data.DataColumn("EInvoiceDocumentTotalTaxableAmountPerTaxType", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType)
            Me.columnEInvoiceDocumentTaxExemptionDetails = New Global.System.Data.DataColumn("EInvoiceDocumentTaxExemptionDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentTaxExemptionDetails)
            Me.columnEInvoiceDocumentAmountExemptedFromTax = New Global.System.Data.DataColumn("EInvoiceDocumentAmountExemptedFromTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentAmountExemptedFromTax)
            Me.columnEInvoiceTotalExcludingTax = New Global.System.Data.DataColumn("EInvoiceTotalExcludingTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalExcludingTax)
            Me.columnEInvoiceTotalIncludingTax = New Global.System.Data.DataColumn("EInvoiceTotalIncludingTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalIncludingTax)
            Me.columnEInvoiceTotalNetAmount = New Global.System.Data.DataColumn("EInvoiceTotalNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalNetAmount)
            Me.columnEInvoiceTotalDiscountValue = New Global.System.Data.DataColumn("EInvoiceTotalDiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalDiscountValue)
            Me.columnEInvoiceTotalFeeChargeAmount = New Global.System.Data.DataColumn("EInvoiceTotalFeeChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalFeeChargeAmount)
            Me.columnEInvoiceTotalTaxAmount = New Global.System.Data.DataColumn("EInvoiceTotalTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalTaxAmount)
            Me.columnEInvoiceTotalPayableAmount = New Global.System.Data.DataColumn("EInvoiceTotalPayableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalPayableAmount)
            Me.columnEInvoiceRoundingAmount = New Global.System.Data.DataColumn("EInvoiceRoundingAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRoundingAmount)
            Me.columnAcEInvoicePaymentModeID = New Global.System.Data.DataColumn("AcEInvoicePaymentModeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoicePaymentModeID)
            Me.columnEInvoiceSupplierBankAccountNumber = New Global.System.Data.DataColumn("EInvoiceSupplierBankAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSupplierBankAccountNumber)
            Me.columnEInvoicePaymentTerms = New Global.System.Data.DataColumn("EInvoicePaymentTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePaymentTerms)
            Me.columnEInvoicePrePaymentAmount = New Global.System.Data.DataColumn("EInvoicePrePaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentAmount)
            Me.columnEInvoicePrePaymentDate = New Global.System.Data.DataColumn("EInvoicePrePaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentDate)
            Me.columnEInvoicePrePaymentDateTime = New Global.System.Data.DataColumn("EInvoicePrePaymentDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentDateTime)
            Me.columnEInvoicePrePaymentReferenceNumber = New Global.System.Data.DataColumn("EInvoicePrePaymentReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentReferenceNumber)
            Me.columnEInvoiceBillReferenceNumber = New Global.System.Data.DataColumn("EInvoiceBillReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBillReferenceNumber)
            Me.columnEInvoiceIsShippingRecipientApplicable = New Global.System.Data.DataColumn("EInvoiceIsShippingRecipientApplicable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsShippingRecipientApplicable)
            Me.columnEInvoiceIsBillingSameAsShipping = New Global.System.Data.DataColumn("EInvoiceIsBillingSameAsShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsBillingSameAsShipping)
            Me.columnEInvoiceShippingRecipientName = New Global.System.Data.DataColumn("EInvoiceShippingRecipientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientName)
            Me.columnEInvoiceShippingRecipientAddressLine0 = New Global.System.Data.DataColumn("EInvoiceShippingRecipientAddressLine0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressLine0)
            Me.columnEInvoiceShippingRecipientAddressLine1 = New Global.System.Data.DataColumn("EInvoiceShippingRecipientAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressLine1)
            Me.columnEInvoiceShippingRecipientAddressLine2 = New Global.System.Data.DataColumn("EInvoiceShippingRecipientAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressLine2)
            Me.columnEInvoiceShippingRecipientAddressPostalZone = New Global.System.Data.DataColumn("EInvoiceShippingRecipientAddressPostalZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressPostalZone)
            Me.columnEInvoiceShippingRecipientAddressCityName = New Global.System.Data.DataColumn("EInvoiceShippingRecipientAddressCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressCityName)
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient = New Global.System.Data.DataColumn("AcEInvoiceAddressStateID_ShippingRecipient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID_ShippingRecipient)
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient = New Global.System.Data.DataColumn("AcEInvoiceAddressCountryID_ShippingRecipient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID_ShippingRecipient)
            Me.columnEInvoiceShippingRecipientTIN = New Global.System.Data.DataColumn("EInvoiceShippingRecipientTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientTIN)
            Me.columnEInvoiceShippingRecipientRegNumber = New Global.System.Data.DataColumn("EInvoiceShippingRecipientRegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientRegNumber)
            Me.columnEInvoiceShippingRecipientRegType = New Global.System.Data.DataColumn("EInvoiceShippingRecipientRegType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientRegType)
            Me.columnEInvoiceCustomsFormReferenceNumber = New Global.System.Data.DataColumn("EInvoiceCustomsFormReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCustomsFormReferenceNumber)
            Me.columnEInvoiceIncoterms = New Global.System.Data.DataColumn("EInvoiceIncoterms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIncoterms)
            Me.columnEInvoiceFreeTradeAgreement = New Global.System.Data.DataColumn("EInvoiceFreeTradeAgreement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceFreeTradeAgreement)
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter = New Global.System.Data.DataColumn("EInvoiceAuthorisationNumberForCertifiedExporter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAuthorisationNumberForCertifiedExporter)
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber = New Global.System.Data.DataColumn("EInvoiceCustomsFormNo2ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCustomsFormNo2ReferenceNumber)
            Me.columnEInvoiceAdditionalDiscountAmount = New Global.System.Data.DataColumn("EInvoiceAdditionalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAdditionalDiscountAmount)
            Me.columnEInvoiceAdditionalFeeAmount = New Global.System.Data.DataColumn("EInvoiceAdditionalFeeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAdditionalFeeAmount)
            Me.columnEInvoiceOtherChargesIsEnabled = New Global.System.Data.DataColumn("EInvoiceOtherChargesIsEnabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceOtherChargesIsEnabled)
            Me.columnEInvoiceOtherChargesAmount = New Global.System.Data.DataColumn("EInvoiceOtherChargesAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceOtherChargesAmount)
            Me.columnEInvoiceOtherChargesReason = New Global.System.Data.DataColumn("EInvoiceOtherChargesReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceOtherChargesReason)
            Me.columnEInvoiceSubmissionUUID = New Global.System.Data.DataColumn("EInvoiceSubmissionUUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSubmissionUUID)
            Me.columnEInvoiceValidationUUID = New Global.System.Data.DataColumn("EInvoiceValidationUUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationUUID)
            Me.columnEInvoiceValidationDateTime = New Global.System.Data.DataColumn("EInvoiceValidationDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationDateTime)
            Me.columnEInvoiceValidationDate = New Global.System.Data.DataColumn("EInvoiceValidationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationDate)
            Me.columnEInvoiceValidationLink = New Global.System.Data.DataColumn("EInvoiceValidationLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationLink)
            Me.columnEInvoiceProcessStamp = New Global.System.Data.DataColumn("EInvoiceProcessStamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessStamp)
            Me.columnEInvoiceProcessName = New Global.System.Data.DataColumn("EInvoiceProcessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessName)
            Me.columnEInvoiceProcessBy = New Global.System.Data.DataColumn("EInvoiceProcessBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessBy)
            Me.columnEInvoiceProcessStartDate = New Global.System.Data.DataColumn("EInvoiceProcessStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessStartDate)
            Me.columnEInvoiceProcessEndDate = New Global.System.Data.DataColumn("EInvoiceProcessEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessEndDate)
            Me.columnEInvoiceProcessLog = New Global.System.Data.DataColumn("EInvoiceProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessLog)
            Me.columnEInvoiceTELBEBEXSelfServiceUrl = New Global.System.Data.DataColumn("EInvoiceTELBEBEXSelfServiceUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTELBEBEXSelfServiceUrl)
            Me.columnAcEInvoiceDocumentOverallFlowID = New Global.System.Data.DataColumn("AcEInvoiceDocumentOverallFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallFlowID)
            Me.columnAcEInvoiceAddressStateDesc_Supplier = New Global.System.Data.DataColumn("AcEInvoiceAddressStateDesc_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc_Supplier)
            Me.columnAcEInvoiceAddressStateDesc_Buyer = New Global.System.Data.DataColumn("AcEInvoiceAddressStateDesc_Buyer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc_Buyer)
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient = New Global.System.Data.DataColumn("AcEInvoiceAddressStateDesc_ShippingRecipient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient)
            Me.columnAcEInvoiceDocumentTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeDesc)
            Me.columnAcEInvoicePaymentModeDesc = New Global.System.Data.DataColumn("AcEInvoicePaymentModeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoicePaymentModeDesc)
            Me.columnAcEInvoiceItemTaxTypeDesc_Document = New Global.System.Data.DataColumn("AcEInvoiceItemTaxTypeDesc_Document", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc_Document)
            Me.columnEInvoiceMatchType = New Global.System.Data.DataColumn("EInvoiceMatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMatchType)
            Me.columnEInvoiceMatchDocumentNo = New Global.System.Data.DataColumn("EInvoiceMatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMatchDocumentNo)
            Me.columnEInvoiceMatchReferenceNumber = New Global.System.Data.DataColumn("EInvoiceMatchReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMatchReferenceNumber)
            Me.columnPreviousMileage = New Global.System.Data.DataColumn("PreviousMileage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousMileage)
            Me.columnCurrentMileage = New Global.System.Data.DataColumn("CurrentMileage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentMileage)
            Me.columnAcWSMechanicID = New Global.System.Data.DataColumn("AcWSMechanicID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSMechanicID)
            Me.columnAcWSMechanicName = New Global.System.Data.DataColumn("AcWSMechanicName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSMechanicName)
            Me.columnIsPresetNextServiceDate = New Global.System.Data.DataColumn("IsPresetNextServiceDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPresetNextServiceDate)
            Me.columnNextServiceDate = New Global.System.Data.DataColumn("NextServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextServiceDate)
            Me.columnNextServiceMileage = New Global.System.Data.DataColumn("NextServiceMileage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextServiceMileage)
            Me.columnEInvoicePeppolReceiverID = New Global.System.Data.DataColumn("EInvoicePeppolReceiverID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePeppolReceiverID)
            Me.columnAcPeppolTransactionMID = New Global.System.Data.DataColumn("AcPeppolTransactionMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolTransactionMID)
            Me.columnPeppolGalsaroSyncDateTime = New Global.System.Data.DataColumn("PeppolGalsaroSyncDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolGalsaroSyncDateTime)
            Me.columnIsIncomingPeppolRequest = New Global.System.Data.DataColumn("IsIncomingPeppolRequest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncomingPeppolRequest)
            Me.columnPeppolStatus = New Global.System.Data.DataColumn("PeppolStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolStatus)
            Me.columnPeppolCustomizationID = New Global.System.Data.DataColumn("PeppolCustomizationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolCustomizationID)
            Me.columnPeppolSenderID = New Global.System.Data.DataColumn("PeppolSenderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSenderID)
            Me.columnPeppolSubmissionType = New Global.System.Data.DataColumn("PeppolSubmissionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSubmissionType)
            Me.columnEInvoiceValidationQRImg = New Global.System.Data.DataColumn("EInvoiceValidationQRImg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationQRImg)
            Me.columnPeppolPaymentTNC_Supplier = New Global.System.Data.DataColumn("PeppolPaymentTNC_Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPaymentTNC_Supplier)
            Me.columnPeppolInvoiceReferenceID = New Global.System.Data.DataColumn("PeppolInvoiceReferenceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoiceReferenceID)
            Me.columnAcEInvoiceCurrencyID_Invoice = New Global.System.Data.DataColumn("AcEInvoiceCurrencyID_Invoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID_Invoice)
            Me.columnAcEInvoiceCurrencyID_Tax = New Global.System.Data.DataColumn("AcEInvoiceCurrencyID_Tax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID_Tax)
            Me.columnPeppolInvoicePaymentDueDate = New Global.System.Data.DataColumn("PeppolInvoicePaymentDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoicePaymentDueDate)
            Me.columnAcPeppolBillingFrequencyID = New Global.System.Data.DataColumn("AcPeppolBillingFrequencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolBillingFrequencyID)
            Me.columnPeppolInvoiceNote = New Global.System.Data.DataColumn("PeppolInvoiceNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoiceNote)
            Me.columnPeppolPurchaseOrderReference = New Global.System.Data.DataColumn("PeppolPurchaseOrderReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPurchaseOrderReference)
            Me.columnPeppolSupplierBankAccountName = New Global.System.Data.DataColumn("PeppolSupplierBankAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSupplierBankAccountName)
            Me.columnPeppolOtherDetailsReason = New Global.System.Data.DataColumn("PeppolOtherDetailsReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolOtherDetailsReason)
            Me.columnPeppolFileSourceSystem = New Global.System.Data.DataColumn("PeppolFileSourceSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolFileSourceSystem)
            Me.columnPeppolReserveField1 = New Global.System.Data.DataColumn("PeppolReserveField1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField1)
            Me.columnPeppolReserveField2 = New Global.System.Data.DataColumn("PeppolReserveField2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField2)
            Me.columnPeppolReserveField3 = New Global.System.Data.DataColumn("PeppolReserveField3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField3)
            Me.columnPeppolReserveField4 = New Global.System.Data.DataColumn("PeppolReserveField4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField4)
            Me.columnPeppolReserveField5 = New Global.System.Data.DataColumn("PeppolReserveField5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField5)
            Me.columnPeppolReserveField6 = New Global.System.Data.DataColumn("PeppolReserveField6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField6)
            Me.columnPeppolReserveField7 = New Global.System.Data.DataColumn("PeppolReserveField7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField7)
            Me.columnPeppolReserveField8 = New Global.System.Data.DataColumn("PeppolReserveField8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField8)
            Me.columnPeppolReserveField9 = New Global.System.Data.DataColumn("PeppolReserveField9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField9)
            Me.columnPeppolReserveField10 = New Global.System.Data.DataColumn("PeppolReserveField10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField10)
            Me.columnPeppolSubmissionCallbackUrl = New Global.System.Data.DataColumn("PeppolSubmissionCallbackUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSubmissionCallbackUrl)
            Me.columnAcPeppolTransactionDID = New Global.System.Data.DataColumn("AcPeppolTransactionDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolTransactionDID)
            Me.columnPeppolOriginalInvoiceNo = New Global.System.Data.DataColumn("PeppolOriginalInvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolOriginalInvoiceNo)
            Me.columnPeppolSellerItemName = New Global.System.Data.DataColumn("PeppolSellerItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSellerItemName)
            Me.columnPeppolSellerItemID = New Global.System.Data.DataColumn("PeppolSellerItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSellerItemID)
            Me.columnPeppolPurchaseOrderLineReference = New Global.System.Data.DataColumn("PeppolPurchaseOrderLineReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPurchaseOrderLineReference)
            Me.columnEInvoiceItemTotalIncludingTax = New Global.System.Data.DataColumn("EInvoiceItemTotalIncludingTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTotalIncludingTax)
            Me.columnAcWSVehicleModelID = New Global.System.Data.DataColumn("AcWSVehicleModelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSVehicleModelID)
            Me.columnAcWSVehicleModelDesc = New Global.System.Data.DataColumn("AcWSVehicleModelDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSVehicleModelDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusInvoiceM", New Global.System.Data.DataColumn() {Me.columnAcCusInvoiceMID}, true))
            Me.columnAcCusInvoiceMID.AllowDBNull = false
            Me.columnAcCusInvoiceMID.Unique = true
            Me.columnAcCusInvoiceMID.Caption = "Document Number"
            Me.columnAcCusInvoiceMID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.Caption = "Salesman ID"
            Me.columnAcSalesmanID.MaxLength = 20
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemGrossTotal.Caption = "Item Gross Total"
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.Caption = "Item Discount Total"
            Me.columnDocumentItemTotalPrice.AllowDBNull = false
            Me.columnDocumentItemTotalPrice.Caption = "Item Total Price"
            Me.columnDocumentDiscountType.Caption = "Discount"
            Me.columnDocumentDiscountType.MaxLength = 20
            Me.columnDocumentDiscountAmount.AllowDBNull = false
            Me.columnDocumentDiscountAmount.Caption = "Discount Amount"
            Me.columnDocumentNetAmount.AllowDBNull = false
            Me.columnDocumentNetAmount.Caption = "Net Amount"
            Me.columnDocumentCentBalance.AllowDBNull = false
            Me.columnDocumentCentBalance.Caption = "Cent Balance"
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
            Me.columnIsDepositTransaction.AllowDBNull = false
            Me.columnIsDepositTransaction.Caption = "Is Deposit Transaction"
            Me.columnIsDepositTransaction.MaxLength = 1
            Me.columnAcCusSalesOrderMID.Caption = "Sales Order Document Number"
            Me.columnAcCusSalesOrderMID.MaxLength = 20
            Me.columnDocumentLocalMatchAmount.AllowDBNull = false
            Me.columnDocumentLocalMatchAmount.Caption = "Received Amount (Local)"
            Me.columnDocumentLocalBalanceAmount.AllowDBNull = false
            Me.columnDocumentLocalBalanceAmount.Caption = "Balance Amount (Local)"
            Me.columnMatchDocumentNumber.Caption = "Match Document Number"
            Me.columnIsRoundCent.AllowDBNull = false
            Me.columnIsRoundCent.Caption = "Round Cent"
            Me.columnIsRoundCent.MaxLength = 1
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
            Me.columnAcCustomerNickName.Caption = "Nick Name"
            Me.columnAcCustomerNickName.MaxLength = 100
            Me.columnExportDeclarationNumber.Caption = "Export Declaration Number"
            Me.columnExportDeclarationNumber.MaxLength = 30
            Me.columnDocumentCurrencyMatchAmount.Caption = "Received Amount"
            Me.columnDocumentCurrencyMatchAmount.DefaultValue = CType(0D,Decimal)
            Me.columnDocumentCurrencyBalanceAmount.Caption = "Balance Amount"
            Me.columnDocumentCurrencyBalanceAmount.DefaultValue = CType(0D,Decimal)
            Me.columnSubCompanyIsImport.Caption = "Sub Company - Imported"
            Me.columnSubCompanyIsImport.MaxLength = 1
            Me.columnSubCompanyActionBy.Caption = "Sub Company - Action By"
            Me.columnSubCompanyActionBy.MaxLength = 100
            Me.columnSubCompanyActionDate.Caption = "Sub Company - Action Date"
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
            Me.columnIsEnableEInvoiceMYS.AllowDBNull = false
            Me.columnIsEnableEInvoiceMYS.Caption = "Enabled E-Invoice"
            Me.columnIsEnableEInvoiceMYS.DefaultValue = "N"
            Me.columnIsEnableEInvoiceMYS.MaxLength = 1
            Me.columnAcEInvoiceDocumentFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentFlowID.Caption = "Document Flow ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentFlowID.DefaultValue = "Open"
            Me.columnAcEInvoiceDocumentFlowID.MaxLength = 100
            Me.columnAcEInvoiceDocumentStatusID.Caption = "Document Status ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentStatusID.MaxLength = 40
            Me.columnAcEInvoiceDocumentOverallStatusID.Caption = "Document Overall Status ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentOverallStatusID.MaxLength = 40
            Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom.Caption = "Consolidated E-Invoice Eligible Submit Date From"
            Me.columnConsolidatedEInvoiceEligibleSubmitDateTo.Caption = "Consolidated E-Invoice Eligible Submit Date To"
            Me.columnConsolidatedEInvoiceScheduledSubmitDate.Caption = "Consolidated E-Invoice Eligible Submit Date"
            Me.columnEInvoiceEligibleSubmitDateFrom.Caption = "E-Invoice Eligible Submit Date From"
            Me.columnEInvoiceEligibleSubmitDateTo.Caption = "E-Invoice Eligible Submit Date To"
            Me.columnEInvoiceEligibleScheduledSubmitDate.Caption = "E-Invoice Eligible Submit Date"
            Me.columnEInvoiceEligibleRequestRejectDateFrom.Caption = "E-Invoice Eligible Request Reject Date From"
            Me.columnEInvoiceEligibleRequestRejectDateTo.Caption = "E-Invoice Eligible Request Reject Date To"
            Me.columnEInvoiceEligibleCancelDateFrom.Caption = "E-Invoice Eligible Cancel Date From"
            Me.columnEInvoiceEligibleCancelDateTo.Caption = "E-Invoice Eligible Cancel Date To"
            Me.columnIsConsolidatedEInvoice.Caption = "Is Consolidated E-Invoice"
            Me.columnIsConsolidatedEInvoice.DefaultValue = "N"
            Me.columnIsConsolidatedEInvoice.MaxLength = 1
            Me.columnEInvoiceDocumentNumber_Consolidated.Caption = "Document Number (Consolidated) (E-Invoice)"
            Me.columnEInvoiceDocumentNumber_Consolidated.MaxLength = 50
            Me.columnEInvoiceRegName_Supplier.Caption = "Supplier Registration Name (F1) (E-Invoice)"
            Me.columnEInvoiceRegName_Buyer.Caption = "Buyer Registration Name (F2) (E-Invoice)"
            Me.columnEInvoiceRegName_Buyer.MaxLength = 300
            Me.columnEInvoiceRegTIN_Supplier.Caption = "Supplier TIN (F3) (E-Invoice)"
            Me.columnEInvoiceRegTIN_Supplier.MaxLength = 40
            Me.columnEInvoiceRegNumber_Supplier.Caption = "Supplier Registration Number (F4) (E-Invoice)"
            Me.columnEInvoiceRegNumber_Supplier.MaxLength = 40
            Me.columnEInvoiceSupplierRegType.Caption = "Supplier Registration Number Type (F4) (E-Invoice)"
            Me.columnEInvoiceSupplierRegType.DefaultValue = "BRN"
            Me.columnEInvoiceSupplierRegType.MaxLength = 20
            Me.columnEInvoiceRegSSTNumber_Supplier.Caption = "Supplier SST Number (F5) (E-Invoice)"
            Me.columnEInvoiceRegSSTNumber_Supplier.MaxLength = 40
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier.Caption = "Supplier Tourism Tax Number (F6) (E-Invoice)"
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier.MaxLength = 40
            Me.columnEInvoiceRegEmail_Supplier.Caption = "Supplier Email (F7) (E-Invoice)"
            Me.columnEInvoiceRegEmail_Supplier.MaxLength = 320
            Me.columnAcEInvoiceSupplierMSICID_Supplier.Caption = "Supplier MSIC ID (F8) (E-Invoice)"
            Me.columnAcEInvoiceSupplierMSICID_Supplier.MaxLength = 5
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier.Caption = "Supplier Business Activity Description (F9) (E-Invoice)"
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier.MaxLength = 320
            Me.columnEInvoiceRegTIN_Buyer.Caption = "Buyer TIN (F10) (E-Invoice)"
            Me.columnEInvoiceRegTIN_Buyer.MaxLength = 40
            Me.columnEInvoiceRegNumber_Buyer.Caption = "Buyer Registration Number (F11) (E-Invoice)"
            Me.columnEInvoiceRegNumber_Buyer.MaxLength = 40
            Me.columnEInvoiceBuyerRegType.Caption = "Buyer Registration Number Type (F11) (E-Invoice)"
            Me.columnEInvoiceBuyerRegType.DefaultValue = "BRN"
            Me.columnEInvoiceBuyerRegType.MaxLength = 20
            Me.columnEInvoiceRegSSTNumber_Buyer.Caption = "Buyer SST Number (F12) (E-Invoice)"
            Me.columnEInvoiceRegSSTNumber_Buyer.MaxLength = 40
            Me.columnEInvoiceRegEmail_Buyer.Caption = "Buyer Email (F13) (E-Invoice)"
            Me.columnEInvoiceRegEmail_Buyer.MaxLength = 320
            Me.columnEInvoiceAddressLine0_Supplier.Caption = "Supplier Address Line 0 (F14) (E-Invoice)"
            Me.columnEInvoiceAddressLine0_Supplier.MaxLength = 150
            Me.columnEInvoiceAddressLine1_Supplier.Caption = "Supplier Address Line 1 (F14) (E-Invoice)"
            Me.columnEInvoiceAddressLine1_Supplier.MaxLength = 150
            Me.columnEInvoiceAddressLine2_Supplier.Caption = "Supplier Address Line 2 (F14) (E-Invoice)"
            Me.columnEInvoiceAddressLine2_Supplier.MaxLength = 150
            Me.columnEInvoiceAddressPostalZone_Supplier.Caption = "Supplier Address Postal Zone (F14) (E-Invoice)"
            Me.columnEInvoiceAddressPostalZone_Supplier.MaxLength = 50
            Me.columnEInvoiceAddressCityName_Supplier.Caption = "Supplier Address City Name (F14) (E-Invoice)"
            Me.columnEInvoiceAddressCityName_Supplier.MaxLength = 50
            Me.columnAcEInvoiceAddressStateID_Supplier.Caption = "Supplier Address State ID (F14) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID_Supplier.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID_Supplier.Caption = "Supplier Address Country ID (F14) (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID_Supplier.MaxLength = 20
            Me.columnEInvoiceAddressLine0_Buyer.Caption = "Buyer Address Line 0 (F15) (E-Invoice)"
            Me.columnEInvoiceAddressLine0_Buyer.MaxLength = 150
            Me.columnEInvoiceAddressLine1_Buyer.Caption = "Buyer Address Line 1 (F15) (E-Invoice)"
            Me.columnEInvoiceAddressLine1_Buyer.MaxLength = 150
            Me.columnEInvoiceAddressLine2_Buyer.Caption = "Buyer Address Line 2 (F15) (E-Invoice)"
            Me.columnEInvoiceAddressLine2_Buyer.MaxLength = 150
            Me.columnEInvoiceAddressPostalZone_Buyer.Caption = "Buyer Address Postal Zone (F15) (E-Invoice)"
            Me.columnEInvoiceAddressPostalZone_Buyer.MaxLength = 50
            Me.columnEInvoiceAddressCityName_Buyer.Caption = "Buyer Address City Name (F15) (E-Invoice)"
            Me.columnEInvoiceAddressCityName_Buyer.MaxLength = 50
            Me.columnAcEInvoiceAddressStateID_Buyer.Caption = "Buyer Address State ID (F15) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID_Buyer.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID_Buyer.Caption = "Buyer Address Country ID (F15) (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID_Buyer.MaxLength = 20
            Me.columnEInvoiceRegContactNumber_Supplier.Caption = "Supplier Contact Number (F16) (E-Invoice)"
            Me.columnEInvoiceRegContactNumber_Supplier.MaxLength = 20
            Me.columnEInvoiceRegContactNumber_Buyer.Caption = "Buyer Contact Number (F17) (E-Invoice)"
            Me.columnEInvoiceRegContactNumber_Buyer.MaxLength = 20
            Me.columnEInvoiceVersion.Caption = "E-Invoice Version (F18) (E-Invoice)"
            Me.columnEInvoiceVersion.MaxLength = 20
            Me.columnAcEInvoiceDocumentTypeID.Caption = "E-Invoice Type ID (F19) (E-Invoice)"
            Me.columnAcEInvoiceDocumentTypeID.MaxLength = 20
            Me.columnEInvoiceDocumentNumber.Caption = "E-Invoice Code / Number (F20) (E-Invoice)"
            Me.columnEInvoiceDocumentNumber.MaxLength = 50
            Me.columnEInvoiceValidationUUID_Original.Caption = "Original E-Invoice Validated UUID (F21) (E-Invoice)"
            Me.columnEInvoiceValidationUUID_Original.MaxLength = 40
            Me.columnEInvoiceCancelReason.Caption = "Cancel Reason (F21) (E-Invoice)"
            Me.columnEInvoiceCancelReason.MaxLength = 300
            Me.columnEInvoiceDate.Caption = "E-Invoice Date (F22) (E-Invoice)"
            Me.columnEInvoiceDateTime.Caption = "E-Invoice Date && Time (F22) (E-Invoice)"
            Me.columnEInvoiceIssuerDigitalSignature.Caption = "Issuer Digital Signature (F23) (E-Invoice)"
            Me.columnAcEInvoiceCurrencyID.Caption = "Currency ID (F24) (E-Invoice)"
            Me.columnAcEInvoiceCurrencyID.MaxLength = 5
            Me.columnEInvoiceCurrencyRate.AllowDBNull = false
            Me.columnEInvoiceCurrencyRate.Caption = "Currency Rate (F25) (E-Invoice)"
            Me.columnEInvoiceCurrencyRate.DefaultValue = CType(0D,Decimal)
            Me.columnAcEInvoiceBillingFrequencyID.Caption = "Billing Frequency ID (F26) (E-Invoice)"
            Me.columnAcEInvoiceBillingFrequencyID.MaxLength = 20
            Me.columnEInvoiceBillingPeriodStartDate.Caption = "Billing Period Start Date (F27) (E-Invoice)"
            Me.columnEInvoiceBillingPeriodEndDate.Caption = "Billing Period End Date (F27) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeID_Document.Caption = "Tax Type ID (Invoice Level) (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeID_Document.MaxLength = 20
            Me.columnEInvoiceDocumentTaxAmountPerTaxType.AllowDBNull = false
            Me.columnEInvoiceDocumentTaxAmountPerTaxType.Caption = "Tax Amount of Tax Type (Invoice Level) (F33) (E-Invoice)"
            Me.columnEInvoiceDocumentTaxAmountPerTaxType.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType.AllowDBNull = false
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType.Caption = "Taxable Amount of Tax Type (Invoice Level) (F42) (E-Invoice)"
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceDocumentTaxExemptionDetails.Caption = "Tax Exemption Details (Invoice Level) (F34) (E-Invoice)"
            Me.columnEInvoiceDocumentTaxExemptionDetails.MaxLength = 300
            Me.columnEInvoiceDocumentAmountExemptedFromTax.AllowDBNull = false
            Me.columnEInvoiceDocumentAmountExemptedFromTax.Caption = "Amount Exemption from Tax (Invoice Level) (F35) (E-Invoice)"
            Me.columnEInvoiceDocumentAmountExemptedFromTax.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalExcludingTax.AllowDBNull = false
            Me.columnEInvoiceTotalExcludingTax.Caption = "Total Excluding Tax (F37) (E-Invoice)"
            Me.columnEInvoiceTotalExcludingTax.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalIncludingTax.AllowDBNull = false
            Me.columnEInvoiceTotalIncludingTax.Caption = "Total Including Tax (F38) (E-Invoice)"
            Me.columnEInvoiceTotalIncludingTax.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalNetAmount.AllowDBNull = false
            Me.columnEInvoiceTotalNetAmount.Caption = "Total Net Amount (F39) (E-Invoice)"
            Me.columnEInvoiceTotalNetAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalDiscountValue.AllowDBNull = false
            Me.columnEInvoiceTotalDiscountValue.Caption = "Total Discount Value (F46 Total of Item and Invoice Level) (E-Invoice)"
            Me.columnEInvoiceTotalDiscountValue.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalFeeChargeAmount.AllowDBNull = false
            Me.columnEInvoiceTotalFeeChargeAmount.Caption = "Total Fee Charge Amount (F48 Total of Item and Invoice Level) (E-Invoice)"
            Me.columnEInvoiceTotalFeeChargeAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalTaxAmount.AllowDBNull = false
            Me.columnEInvoiceTotalTaxAmount.Caption = "Total Tax Amount (F33 Total of Items and Invoice Level) (E-Invoice)"
            Me.columnEInvoiceTotalTaxAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceTotalPayableAmount.AllowDBNull = false
            Me.columnEInvoiceTotalPayableAmount.Caption = "Total Payable Amount (F40) (E-Invoice)"
            Me.columnEInvoiceTotalPayableAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceRoundingAmount.AllowDBNull = false
            Me.columnEInvoiceRoundingAmount.Caption = "Rounding Amount (F41) (E-Invoice)"
            Me.columnAcEInvoicePaymentModeID.Caption = "Payment Mode ID (F49) (E-Invoice)"
            Me.columnAcEInvoicePaymentModeID.MaxLength = 20
            Me.columnEInvoiceSupplierBankAccountNumber.Caption = "Supplier Bank Account Number (F50) (E-Invoice)"
            Me.columnEInvoiceSupplierBankAccountNumber.MaxLength = 150
            Me.columnEInvoicePaymentTerms.Caption = "Payment Terms (F51) (E-Invoice)"
            Me.columnEInvoicePaymentTerms.MaxLength = 300
            Me.columnEInvoicePrePaymentAmount.AllowDBNull = false
            Me.columnEInvoicePrePaymentAmount.Caption = "PrePayment Amount (F52) (E-Invoice)"
            Me.columnEInvoicePrePaymentDate.Caption = "PrePayment Date (F53) (E-Invoice)"
            Me.columnEInvoicePrePaymentDateTime.Caption = "PrePayment Date && Time (F53) (E-Invoice)"
            Me.columnEInvoicePrePaymentReferenceNumber.Caption = "PrePayment Reference Number (F54) (E-Invoice)"
            Me.columnEInvoicePrePaymentReferenceNumber.MaxLength = 150
            Me.columnEInvoiceBillReferenceNumber.Caption = "Bill Reference Number (F55) (E-Invoice)"
            Me.columnEInvoiceBillReferenceNumber.MaxLength = 150
            Me.columnEInvoiceIsShippingRecipientApplicable.AllowDBNull = false
            Me.columnEInvoiceIsShippingRecipientApplicable.Caption = "Shipping Recipient Applicable (E-Invoice)"
            Me.columnEInvoiceIsShippingRecipientApplicable.DefaultValue = "N"
            Me.columnEInvoiceIsShippingRecipientApplicable.MaxLength = 1
            Me.columnEInvoiceIsBillingSameAsShipping.AllowDBNull = false
            Me.columnEInvoiceIsBillingSameAsShipping.Caption = "Billing Same as Shipping (E-Invoice)"
            Me.columnEInvoiceIsBillingSameAsShipping.DefaultValue = "Y"
            Me.columnEInvoiceIsBillingSameAsShipping.MaxLength = 1
            Me.columnEInvoiceShippingRecipientName.Caption = "Shipping Recipient Name (Appx 2-A F1) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientName.MaxLength = 300
            Me.columnEInvoiceShippingRecipientAddressLine0.Caption = "Shipping Recipient Address Line 0 (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressLine0.MaxLength = 150
            Me.columnEInvoiceShippingRecipientAddressLine1.Caption = "Shipping Recipient Address Line 1 (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressLine1.MaxLength = 150
            Me.columnEInvoiceShippingRecipientAddressLine2.Caption = "Shipping Recipient Address Line 2 (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressLine2.MaxLength = 150
            Me.columnEInvoiceShippingRecipientAddressPostalZone.Caption = "Shipping Recipient Address Postal Zone (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressPostalZone.MaxLength = 50
            Me.columnEInvoiceShippingRecipientAddressCityName.Caption = "Shipping Recipient Address City Name (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressCityName.MaxLength = 50
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient.Caption = "Shipping Recipient Address State ID (Appx 2-A F2) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient.Caption = "Shipping Recipient Address Country ID (Appx 2-A F2) (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient.MaxLength = 20
            Me.columnEInvoiceShippingRecipientTIN.Caption = "Shipping Recipient TIN (Appx 2-A F3) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientTIN.MaxLength = 40
            Me.columnEInvoiceShippingRecipientRegNumber.Caption = "Shipping Recipient Registration Number (Appx 2-A F4) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientRegNumber.MaxLength = 40
            Me.columnEInvoiceShippingRecipientRegType.Caption = "Shipping Recipient Registration Number Type (Appx 2-A F4) (" & _ 
                "E-Invoice)"
            Me.columnEInvoiceShippingRecipientRegType.DefaultValue = "BRN"
            Me.columnEInvoiceShippingRecipientRegType.MaxLength = 20
            Me.columnEInvoiceCustomsFormReferenceNumber.Caption = "Reference Number of Custom (Appx 2-B F1) (E-Invoice)"
            Me.columnEInvoiceIncoterms.Caption = "Incoterms (Appx 2-B F2) (E-Invoice)"
            Me.columnEInvoiceIncoterms.MaxLength = 3
            Me.columnEInvoiceFreeTradeAgreement.Caption = "Free Trade Agreement (FTA) (Appx 2-C F2)"
            Me.columnEInvoiceFreeTradeAgreement.MaxLength = 300
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter.Caption = "Authorisation Number (Appx 2-C F3) (E-Invoice)"
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter.MaxLength = 300
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber.Caption = "Form No. 2 Ref Number (Appx 2-C F4) (E-Invoice)"
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber.MaxLength = 12
            Me.columnEInvoiceAdditionalDiscountAmount.Caption = "Additional Discount Amount (Not in Guideline but in API) (E-In"& _ 
                "voice)"
            Me.columnEInvoiceAdditionalDiscountAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceAdditionalFeeAmount.Caption = "Additional Fee Amount (Not in Guideline but in API) (E-Invoice)"
            Me.columnEInvoiceAdditionalFeeAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceOtherChargesIsEnabled.AllowDBNull = false
            Me.columnEInvoiceOtherChargesIsEnabled.Caption = "Other Charges Is Enabled (Appx 2-C F6) (E-Invoice)"
            Me.columnEInvoiceOtherChargesIsEnabled.DefaultValue = "N"
            Me.columnEInvoiceOtherChargesIsEnabled.MaxLength = 1
            Me.columnEInvoiceOtherChargesAmount.Caption = "Other Charges Amount (Appx 2-C F6) (E-Invoice)"
            Me.columnEInvoiceOtherChargesAmount.DefaultValue = CType(0D,Decimal)
            Me.columnEInvoiceOtherChargesReason.Caption = "Other Charges Reason (Appx 2-C F6) (E-Invoice)"
            Me.columnEInvoiceOtherChargesReason.MaxLength = 300
            Me.columnEInvoiceSubmissionUUID.Caption = "Submission UUID (E-Invoice)"
            Me.columnEInvoiceSubmissionUUID.MaxLength = 40
            Me.columnEInvoiceValidationUUID.Caption = "Validation UUID (E-Invoice)"
            Me.columnEInvoiceValidationUUID.MaxLength = 40
            Me.columnEInvoiceValidationDateTime.Caption = "Validation Date && Time (E-Invoice)"
            Me.columnEInvoiceValidationDate.Caption = "Validation Date (E-Invoice)"
            Me.columnEInvoiceValidationLink.Caption = "Validation Link (E-Invoice)"
            Me.columnEInvoiceProcessStamp.AllowDBNull = false
            Me.columnEInvoiceProcessStamp.Caption = "Process Stamp (E-Invoice)"
            Me.columnEInvoiceProcessStamp.DefaultValue = CType(0,Integer)
            Me.columnEInvoiceProcessName.Caption = "Process Name (E-Invoice)"
            Me.columnEInvoiceProcessName.MaxLength = 100
            Me.columnEInvoiceProcessBy.Caption = "Process By (E-Invoice)"
            Me.columnEInvoiceProcessBy.MaxLength = 40
            Me.columnEInvoiceProcessStartDate.Caption = "Process Start Time (E-Invoice)"
            Me.columnEInvoiceProcessEndDate.Caption = "Process End Time (E-Invoice)"
            Me.columnEInvoiceProcessLog.Caption = "Process Log (E-Invoice)"
            Me.columnEInvoiceTELBEBEXSelfServiceUrl.Caption = "Smart E-Invoice Platform Self Service Url (E-Invoice)"
            Me.columnAcEInvoiceDocumentOverallFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentOverallFlowID.Caption = "Document Overall Flow ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentOverallFlowID.DefaultValue = "Open"
            Me.columnAcEInvoiceDocumentOverallFlowID.MaxLength = 100
            Me.columnAcEInvoiceAddressStateDesc_Supplier.Caption = "Supplier Address State Description (F14) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc_Supplier.MaxLength = 100
            Me.columnAcEInvoiceAddressStateDesc_Buyer.Caption = "Buyer Address State Description (F15) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc_Buyer.MaxLength = 100
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient.Caption = "Shipping Recipient Address State Description (Appx 2-A F2) (E" & _ 
                "-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient.MaxLength = 100
            Me.columnAcEInvoiceDocumentTypeDesc.Caption = "Document Type Description (F19) (E-Invoice)"
            Me.columnAcEInvoiceDocumentTypeDesc.MaxLength = 100
            Me.columnAcEInvoicePaymentModeDesc.Caption = "Payment Mode Description (F49) (E-Invoice)"
            Me.columnAcEInvoicePaymentModeDesc.MaxLength = 100
            Me.columnAcEInvoiceItemTaxTypeDesc_Document.Caption = "Tax Type Description (Invoice Level) (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc_Document.MaxLength = 100
            Me.columnEInvoiceMatchType.Caption = "E-Invoice Match Type"
            Me.columnEInvoiceMatchType.MaxLength = 20
            Me.columnEInvoiceMatchDocumentNo.Caption = "E-Invoice Match Document No"
            Me.columnEInvoiceMatchDocumentNo.MaxLength = 20
            Me.columnEInvoiceMatchReferenceNumber.Caption = "E-Invoice Match Reference Number"
            Me.columnEInvoiceMatchReferenceNumber.MaxLength = 20
            Me.columnPreviousMileage.Caption = "Previous Mileage"
            Me.columnCurrentMileage.Caption = "Current Mileage"
            Me.columnAcWSMechanicID.Caption = "Mechanic ID"
            Me.columnAcWSMechanicID.MaxLength = 20
            Me.columnAcWSMechanicName.Caption = "Mechanic Name"
            Me.columnAcWSMechanicName.MaxLength = 100
            Me.columnIsPresetNextServiceDate.Caption = "Is Next Service Date Set"
            Me.columnIsPresetNextServiceDate.DefaultValue = "N"
            Me.columnIsPresetNextServiceDate.MaxLength = 1
            Me.columnNextServiceDate.Caption = "Next Service Date"
            Me.columnNextServiceMileage.Caption = "Next Service Mileage"
            Me.columnNextServiceMileage.DefaultValue = CType(-1,Integer)
            Me.columnEInvoicePeppolReceiverID.MaxLength = 50
            Me.columnAcPeppolTransactionMID.MaxLength = 40
            Me.columnPeppolStatus.MaxLength = 50
            Me.columnPeppolCustomizationID.MaxLength = 100
            Me.columnPeppolSenderID.MaxLength = 100
            Me.columnPeppolSubmissionType.MaxLength = 10
            Me.columnPeppolInvoiceReferenceID.MaxLength = 100
            Me.columnAcEInvoiceCurrencyID_Invoice.MaxLength = 40
            Me.columnAcEInvoiceCurrencyID_Tax.MaxLength = 40
            Me.columnAcPeppolBillingFrequencyID.MaxLength = 40
            Me.columnPeppolPurchaseOrderReference.MaxLength = 100
            Me.columnPeppolSupplierBankAccountName.MaxLength = 200
            Me.columnPeppolFileSourceSystem.MaxLength = 100
            Me.columnPeppolReserveField1.MaxLength = 200
            Me.columnPeppolReserveField2.MaxLength = 200
            Me.columnPeppolReserveField3.MaxLength = 200
            Me.columnPeppolReserveField4.MaxLength = 200
            Me.columnPeppolReserveField5.MaxLength = 200
            Me.columnPeppolReserveField6.MaxLength = 200
            Me.columnPeppolReserveField7.MaxLength = 200
            Me.columnPeppolReserveField8.MaxLength = 200
            Me.columnPeppolReserveField9.MaxLength = 200
            Me.columnPeppolReserveField10.MaxLength = 200
            Me.columnPeppolSubmissionCallbackUrl.MaxLength = 500
            Me.columnAcPeppolTransactionDID.MaxLength = 40
            Me.columnPeppolOriginalInvoiceNo.MaxLength = 100
            Me.columnPeppolSellerItemName.MaxLength = 200
            Me.columnPeppolSellerItemID.MaxLength = 100
            Me.columnPeppolPurchaseOrderLineReference.MaxLength = 100
            Me.columnAcWSVehicleModelID.Caption = "Vehicle Model ID"
            Me.columnAcWSVehicleModelID.MaxLength = 100
            Me.columnAcWSVehicleModelDesc.Caption = "Vehicle Model Description"
            Me.columnAcWSVehicleModelDesc.MaxLength = 100
            Me.columnIsSVDP = New Global.System.Data.DataColumn("IsSVDP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSVDP)
            Me.columnIsSVDP.Caption = "Is SVDP"
            Me.columnIsSVDP.DefaultValue = "N"
            Me.columnIsSVDP.MaxLength = 1
        End Sub
        
    End Class
    
End Class

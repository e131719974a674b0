Partial Public Class ims25580AcApprovalSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcApprovalSupPurchaseOrderMID = New Global.System.Data.DataColumn("AcApprovalSupPurchaseOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalSupPurchaseOrderMID)
            Me.columnAcSupplierID = New Global.System.Data.DataColumn("AcSupplierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDeliveryDate = New Global.System.Data.DataColumn("DeliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryDate)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnDocumentItemGrossTotal = New Global.System.Data.DataColumn("DocumentItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotal)
            Me.columnDocumentItemDiscountTotal = New Global.System.Data.DataColumn("DocumentItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountTotal)
            Me.columnDocumentItemTaxTotal = New Global.System.Data.DataColumn("DocumentItemTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTaxTotal)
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
            Me.columnDocumentLocalItemTaxTotal = New Global.System.Data.DataColumn("DocumentLocalItemTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTaxTotal)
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
            Me.columnImportDeclarationNumber = New Global.System.Data.DataColumn("ImportDeclarationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDeclarationNumber)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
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
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAccountNoDiscount = New Global.System.Data.DataColumn("AccountNoDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDiscount)
            Me.columnAccountNoTax = New Global.System.Data.DataColumn("AccountNoTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTax)
            Me.columnAcPurchaseGroupMID = New Global.System.Data.DataColumn("AcPurchaseGroupMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPurchaseGroupMID)
            Me.columnIsConsignmentINStockOnly = New Global.System.Data.DataColumn("IsConsignmentINStockOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsConsignmentINStockOnly)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnApprovalStatus = New Global.System.Data.DataColumn("ApprovalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalStatus)
            Me.columnApprovalAcUserID = New Global.System.Data.DataColumn("ApprovalAcUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalAcUserID)
            Me.columnApprovalAcUserName = New Global.System.Data.DataColumn("ApprovalAcUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalAcUserName)
            Me.columnApprovalRemark = New Global.System.Data.DataColumn("ApprovalRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalRemark)
            Me.columnApprovalDate = New Global.System.Data.DataColumn("ApprovalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalDate)
            Me.columnApprovalDateTime = New Global.System.Data.DataColumn("ApprovalDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalDateTime)
            Me.columnAcSupApprovalID = New Global.System.Data.DataColumn("AcSupApprovalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupApprovalID)
            Me.columnAcShippingMethodID = New Global.System.Data.DataColumn("AcShippingMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShippingMethodID)
            Me.columnDocumentImportFileName = New Global.System.Data.DataColumn("DocumentImportFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentImportFileName)
            Me.columnRequestDocumentItemGrossTotal = New Global.System.Data.DataColumn("RequestDocumentItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemGrossTotal)
            Me.columnRequestDocumentItemDiscountTotal = New Global.System.Data.DataColumn("RequestDocumentItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemDiscountTotal)
            Me.columnRequestDocumentItemTaxTotal = New Global.System.Data.DataColumn("RequestDocumentItemTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemTaxTotal)
            Me.columnRequestDocumentItemTotalPrice = New Global.System.Data.DataColumn("RequestDocumentItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemTotalPrice)
            Me.columnRequestDocumentDiscountType = New Global.System.Data.DataColumn("RequestDocumentDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentDiscountType)
            Me.columnRequestDocumentDiscountAmount = New Global.System.Data.DataColumn("RequestDocumentDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentDiscountAmount)
            Me.columnRequestDocumentNetAmount = New Global.System.Data.DataColumn("RequestDocumentNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentNetAmount)
            Me.columnRequestDocumentCentBalance = New Global.System.Data.DataColumn("RequestDocumentCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentCentBalance)
            Me.columnRequestDocumentFinalAmount = New Global.System.Data.DataColumn("RequestDocumentFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentFinalAmount)
            Me.columnRequestDocumentLocalItemTaxTotal = New Global.System.Data.DataColumn("RequestDocumentLocalItemTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemTaxTotal)
            Me.columnRequestDocumentLocalItemTotalPrice = New Global.System.Data.DataColumn("RequestDocumentLocalItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemTotalPrice)
            Me.columnRequestDocumentLocalDiscountAmount = New Global.System.Data.DataColumn("RequestDocumentLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalDiscountAmount)
            Me.columnRequestDocumentLocalNetAmount = New Global.System.Data.DataColumn("RequestDocumentLocalNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalNetAmount)
            Me.columnRequestDocumentLocalCentBalance = New Global.System.Data.DataColumn("RequestDocumentLocalCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalCentBalance)
            Me.columnRequestDocumentLocalFinalAmount = New Global.System.Data.DataColumn("RequestDocumentLocalFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalFinalAmount)
            Me.columnRequestDocumentItemGrossTotalWithGST = New Global.System.Data.DataColumn("RequestDocumentItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemGrossTotalWithGST)
            Me.columnRequestDocumentItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("RequestDocumentItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemGrossTotalWithoutGST)
            Me.columnRequestDocumentItemDiscountAmountWithGST = New Global.System.Data.DataColumn("RequestDocumentItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemDiscountAmountWithGST)
            Me.columnRequestDocumentItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("RequestDocumentItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemDiscountAmountWithoutGST)
            Me.columnRequestDocumentItemTotalPriceWithGST = New Global.System.Data.DataColumn("RequestDocumentItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemTotalPriceWithGST)
            Me.columnRequestDocumentItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("RequestDocumentItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemTotalPriceWithoutGST)
            Me.columnRequestDocumentItemGSTAmount = New Global.System.Data.DataColumn("RequestDocumentItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemGSTAmount)
            Me.columnRequestDocumentItemLocalGSTAmount = New Global.System.Data.DataColumn("RequestDocumentItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentItemLocalGSTAmount)
            Me.columnRequestDocumentLocalItemGrossTotal = New Global.System.Data.DataColumn("RequestDocumentLocalItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemGrossTotal)
            Me.columnRequestDocumentLocalItemGrossTotalWithGST = New Global.System.Data.DataColumn("RequestDocumentLocalItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemGrossTotalWithGST)
            Me.columnRequestDocumentLocalItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("RequestDocumentLocalItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemGrossTotalWithoutGST)
            Me.columnRequestDocumentLocalItemDiscountTotalWithGST = New Global.System.Data.DataColumn("RequestDocumentLocalItemDiscountTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemDiscountTotalWithGST)
            Me.columnRequestDocumentLocalItemDiscountTotalWithoutGST = New Global.System.Data.DataColumn("RequestDocumentLocalItemDiscountTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDocumentLocalItemDiscountTotalWithoutGST)
            Me.columnDocumentApprovalStatus = New Global.System.Data.DataColumn("DocumentApprovalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentApprovalStatus)
            Me.columnDocumentApprovalPerformedBy = New Global.System.Data.DataColumn("DocumentApprovalPerformedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentApprovalPerformedBy)
            Me.columnDocumentApprovalPerformedDate = New Global.System.Data.DataColumn("DocumentApprovalPerformedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentApprovalPerformedDate)
            Me.columnDocumentApprovalRemark = New Global.System.Data.DataColumn("DocumentApprovalRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentApprovalRemark)
            Me.columnAcApprovalFlowID = New Global.System.Data.DataColumn("AcApprovalFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowID)
            Me.columnAcApprovalFlowTierID = New Global.System.Data.DataColumn("AcApprovalFlowTierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowTierID)
            Me.columnAcApprovalFlowTierLevelID = New Global.System.Data.DataColumn("AcApprovalFlowTierLevelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalFlowTierLevelID)
            Me.columnApprovalLevelRequired = New Global.System.Data.DataColumn("ApprovalLevelRequired", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalLevelRequired)
            Me.columnApprovalLevelCurrent = New Global.System.Data.DataColumn("ApprovalLevelCurrent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalLevelCurrent)
            Me.columnAcSupPurchaseOrderMID = New Global.System.Data.DataColumn("AcSupPurchaseOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupPurchaseOrderMID)
            Me.columnAcSupplierName = New Global.System.Data.DataColumn("AcSupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAccountDescTrade = New Global.System.Data.DataColumn("AccountDescTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTrade)
            Me.columnAccountDescTax = New Global.System.Data.DataColumn("AccountDescTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTax)
            Me.columnAccountDescDiscount = New Global.System.Data.DataColumn("AccountDescDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDiscount)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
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
            Me.columnAcShippingMethodDesc = New Global.System.Data.DataColumn("AcShippingMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShippingMethodDesc)
            Me.columnAcApprovalDocumentFlowID = New Global.System.Data.DataColumn("AcApprovalDocumentFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalDocumentFlowID)
            Me.columnAcStockDepartmentID = New Global.System.Data.DataColumn("AcStockDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.columnIsEnableStockControlByStockDepartment = New Global.System.Data.DataColumn("IsEnableStockControlByStockDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableStockControlByStockDepartment)
            Me.columnApprovalTier = New Global.System.Data.DataColumn("ApprovalTier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalTier)
            Me.columnApprovalTierAmountFrom = New Global.System.Data.DataColumn("ApprovalTierAmountFrom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalTierAmountFrom)
            Me.columnApprovalTierAmountTo = New Global.System.Data.DataColumn("ApprovalTierAmountTo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalTierAmountTo)
            Me.columnApprovalUserCountRequired = New Global.System.Data.DataColumn("ApprovalUserCountRequired", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalUserCountRequired)
            Me.columnApprovalUserCountCurrent = New Global.System.Data.DataColumn("ApprovalUserCountCurrent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalUserCountCurrent)
            Me.columnIsEnableAutoApproval = New Global.System.Data.DataColumn("IsEnableAutoApproval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoApproval)
            Me.columnAutoApprovalAction = New Global.System.Data.DataColumn("AutoApprovalAction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalAction)
            Me.columnAutoApprovalCutOffGracePeriodInHour = New Global.System.Data.DataColumn("AutoApprovalCutOffGracePeriodInHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalCutOffGracePeriodInHour)
            Me.columnAutoApprovalCutOffDayID = New Global.System.Data.DataColumn("AutoApprovalCutOffDayID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalCutOffDayID)
            Me.columnAutoApprovalCutOffHourID = New Global.System.Data.DataColumn("AutoApprovalCutOffHourID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalCutOffHourID)
            Me.columnAutoApprovalCutOffDayOfWeek = New Global.System.Data.DataColumn("AutoApprovalCutOffDayOfWeek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalCutOffDayOfWeek)
            Me.columnAutoApprovalCutOffTimeID = New Global.System.Data.DataColumn("AutoApprovalCutOffTimeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalCutOffTimeID)
            Me.columnAutoApprovalDateScheduled = New Global.System.Data.DataColumn("AutoApprovalDateScheduled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalDateScheduled)
            Me.columnAutoApprovalDatePerformed = New Global.System.Data.DataColumn("AutoApprovalDatePerformed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoApprovalDatePerformed)
            Me.columnApprovalRequestDate = New Global.System.Data.DataColumn("ApprovalRequestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalRequestDate)
            Me.columnApprovalUserListCurrent = New Global.System.Data.DataColumn("ApprovalUserListCurrent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalUserListCurrent)
            Me.columnPurchaseOrderExpiryDate = New Global.System.Data.DataColumn("PurchaseOrderExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseOrderExpiryDate)
            Me.columnDocumentItemTotalPriceWithoutGST_Cost = New Global.System.Data.DataColumn("DocumentItemTotalPriceWithoutGST_Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithoutGST_Cost)
            Me.columnDocumentItemTotalPriceWithoutGST_Sell = New Global.System.Data.DataColumn("DocumentItemTotalPriceWithoutGST_Sell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithoutGST_Sell)
            Me.columnDocumentGrossProfitAmount = New Global.System.Data.DataColumn("DocumentGrossProfitAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentGrossProfitAmount)
            Me.columnDocumentGrossProfitPercent = New Global.System.Data.DataColumn("DocumentGrossProfitPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentGrossProfitPercent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcApprovalSupPurchaseOrderM", New Global.System.Data.DataColumn() {Me.columnAcApprovalSupPurchaseOrderMID}, true))
            Me.columnAcApprovalSupPurchaseOrderMID.AllowDBNull = false
            Me.columnAcApprovalSupPurchaseOrderMID.Unique = true
            Me.columnAcApprovalSupPurchaseOrderMID.Caption = "Document Number"
            Me.columnAcApprovalSupPurchaseOrderMID.MaxLength = 20
            Me.columnAcSupplierID.AllowDBNull = false
            Me.columnAcSupplierID.Caption = "Supplier ID"
            Me.columnAcSupplierID.MaxLength = 20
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
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemGrossTotal.Caption = "Item Gross Total"
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.Caption = "Item Discount Total"
            Me.columnDocumentItemTaxTotal.AllowDBNull = false
            Me.columnDocumentItemTaxTotal.Caption = "Item Tax Total"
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
            Me.columnDocumentLocalItemTaxTotal.Caption = "Loca Item Total Tax"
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
            Me.columnShipToShipVia.Caption = "Ship To Ship Via"
            Me.columnShipToShipVia.MaxLength = 20
            Me.columnShipToAddress1.Caption = "Ship To Address 1"
            Me.columnShipToAddress1.MaxLength = 100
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
            Me.columnImportDeclarationNumber.Caption = "Import Declaration Number"
            Me.columnImportDeclarationNumber.MaxLength = 30
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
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
            Me.columnAccountNoTrade.Caption = "Account Number (Trade Creditor Control)"
            Me.columnAccountNoTrade.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Account Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Account Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAccountNoDiscount.AllowDBNull = false
            Me.columnAccountNoDiscount.Caption = "Account Number (Purchase Discount)"
            Me.columnAccountNoDiscount.MaxLength = 20
            Me.columnAccountNoTax.AllowDBNull = false
            Me.columnAccountNoTax.Caption = "Account Number (Purchase Tax)"
            Me.columnAccountNoTax.MaxLength = 20
            Me.columnAcPurchaseGroupMID.AllowDBNull = false
            Me.columnAcPurchaseGroupMID.Caption = "Purchase Group ID"
            Me.columnIsConsignmentINStockOnly.AllowDBNull = false
            Me.columnIsConsignmentINStockOnly.Caption = "Is Consignment IN Stock Only"
            Me.columnIsConsignmentINStockOnly.MaxLength = 1
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Cert Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Is Enable SVT"
            Me.columnIsEnableSVT.MaxLength = 1
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Is Enable SLT"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnApprovalStatus.AllowDBNull = false
            Me.columnApprovalStatus.Caption = "Approval Status"
            Me.columnApprovalStatus.MaxLength = 20
            Me.columnApprovalAcUserID.Caption = "Approval User ID"
            Me.columnApprovalAcUserID.MaxLength = 20
            Me.columnApprovalAcUserName.Caption = "Approval User Name"
            Me.columnApprovalAcUserName.MaxLength = 100
            Me.columnApprovalRemark.Caption = "Approval Remark"
            Me.columnApprovalRemark.MaxLength = 100
            Me.columnApprovalDate.Caption = "Approval Date"
            Me.columnApprovalDateTime.Caption = "Approval Date Time"
            Me.columnAcSupApprovalID.Caption = "Approval Record ID"
            Me.columnAcSupApprovalID.MaxLength = 40
            Me.columnAcShippingMethodID.Caption = "Shipping Method ID"
            Me.columnAcShippingMethodID.MaxLength = 20
            Me.columnDocumentImportFileName.Caption = "Document Import File Name"
            Me.columnDocumentImportFileName.MaxLength = 256
            Me.columnRequestDocumentItemGrossTotal.AllowDBNull = false
            Me.columnRequestDocumentItemGrossTotal.Caption = "Request Document Item Gross Total"
            Me.columnRequestDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnRequestDocumentItemDiscountTotal.Caption = "Request Document Item Discount Total"
            Me.columnRequestDocumentItemTaxTotal.AllowDBNull = false
            Me.columnRequestDocumentItemTaxTotal.Caption = "Request Document Item Tax Total"
            Me.columnRequestDocumentItemTotalPrice.AllowDBNull = false
            Me.columnRequestDocumentItemTotalPrice.Caption = "Request Document Item Total Price"
            Me.columnRequestDocumentDiscountType.Caption = "Request Document Discount Type"
            Me.columnRequestDocumentDiscountType.MaxLength = 20
            Me.columnRequestDocumentDiscountAmount.AllowDBNull = false
            Me.columnRequestDocumentDiscountAmount.Caption = "Request Document Discount Amount"
            Me.columnRequestDocumentNetAmount.AllowDBNull = false
            Me.columnRequestDocumentNetAmount.Caption = "Request Document Net Amount"
            Me.columnRequestDocumentCentBalance.AllowDBNull = false
            Me.columnRequestDocumentCentBalance.Caption = "Request Document Cent Balance"
            Me.columnRequestDocumentFinalAmount.AllowDBNull = false
            Me.columnRequestDocumentFinalAmount.Caption = "Request Document Final Amount"
            Me.columnRequestDocumentLocalItemTaxTotal.AllowDBNull = false
            Me.columnRequestDocumentLocalItemTaxTotal.Caption = "Request Document Local Item Tax Total"
            Me.columnRequestDocumentLocalItemTotalPrice.AllowDBNull = false
            Me.columnRequestDocumentLocalItemTotalPrice.Caption = "Request Document Local Item Total Price"
            Me.columnRequestDocumentLocalDiscountAmount.AllowDBNull = false
            Me.columnRequestDocumentLocalDiscountAmount.Caption = "Request Document Local Discount Amount"
            Me.columnRequestDocumentLocalNetAmount.AllowDBNull = false
            Me.columnRequestDocumentLocalNetAmount.Caption = "Request Document Local Net Amount"
            Me.columnRequestDocumentLocalCentBalance.AllowDBNull = false
            Me.columnRequestDocumentLocalCentBalance.Caption = "Request Document Local Cent Balance"
            Me.columnRequestDocumentLocalFinalAmount.AllowDBNull = false
            Me.columnRequestDocumentLocalFinalAmount.Caption = "Request Document Local Final Amount"
            Me.columnRequestDocumentItemGrossTotalWithGST.AllowDBNull = false
            Me.columnRequestDocumentItemGrossTotalWithGST.Caption = "Request Document Item Gross Total With GST"
            Me.columnRequestDocumentItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnRequestDocumentItemGrossTotalWithoutGST.Caption = "Request Document Item Gross Total Without GST"
            Me.columnRequestDocumentItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnRequestDocumentItemDiscountAmountWithGST.Caption = "Request Document Item Discount Amount With GST"
            Me.columnRequestDocumentItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnRequestDocumentItemDiscountAmountWithoutGST.Caption = "Request Document Item Discount Amount Without GST"
            Me.columnRequestDocumentItemTotalPriceWithGST.AllowDBNull = false
            Me.columnRequestDocumentItemTotalPriceWithGST.Caption = "Request Document Item Total Price With GST"
            Me.columnRequestDocumentItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnRequestDocumentItemTotalPriceWithoutGST.Caption = "Request Document Item Total Price Without GST"
            Me.columnRequestDocumentItemGSTAmount.AllowDBNull = false
            Me.columnRequestDocumentItemGSTAmount.Caption = "Request Document Item GST Amount"
            Me.columnRequestDocumentItemLocalGSTAmount.AllowDBNull = false
            Me.columnRequestDocumentItemLocalGSTAmount.Caption = "Request Document Item Local GST Amount"
            Me.columnRequestDocumentLocalItemGrossTotal.AllowDBNull = false
            Me.columnRequestDocumentLocalItemGrossTotal.Caption = "Request Document Local Item Gross Total"
            Me.columnRequestDocumentLocalItemGrossTotalWithGST.AllowDBNull = false
            Me.columnRequestDocumentLocalItemGrossTotalWithGST.Caption = "Request Document Local Item Gross Total With GST"
            Me.columnRequestDocumentLocalItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnRequestDocumentLocalItemGrossTotalWithoutGST.Caption = "Request Document Local Item Gross Total Without GST"
            Me.columnRequestDocumentLocalItemDiscountTotalWithGST.AllowDBNull = false
            Me.columnRequestDocumentLocalItemDiscountTotalWithGST.Caption = "Request Document Local Item Discount Total With GST"
            Me.columnRequestDocumentLocalItemDiscountTotalWithoutGST.AllowDBNull = false
            Me.columnRequestDocumentLocalItemDiscountTotalWithoutGST.Caption = "Request Document Local Item Discount Total Without GST"
            Me.columnDocumentApprovalStatus.AllowDBNull = false
            Me.columnDocumentApprovalStatus.Caption = "Document Approval Status"
            Me.columnDocumentApprovalStatus.MaxLength = 20
            Me.columnDocumentApprovalPerformedBy.AllowDBNull = false
            Me.columnDocumentApprovalPerformedBy.Caption = "Document Approval Performed By"
            Me.columnDocumentApprovalPerformedBy.MaxLength = 20
            Me.columnDocumentApprovalPerformedDate.Caption = "Document Approval Performed Date"
            Me.columnDocumentApprovalRemark.Caption = "Document Approval Remark"
            Me.columnAcApprovalFlowID.Caption = "Approval Flow ID"
            Me.columnAcApprovalFlowID.MaxLength = 40
            Me.columnAcApprovalFlowTierID.Caption = "Approval Flow Tier ID"
            Me.columnAcApprovalFlowTierID.MaxLength = 40
            Me.columnAcApprovalFlowTierLevelID.Caption = "Approval Flow Tier Level ID"
            Me.columnAcApprovalFlowTierLevelID.MaxLength = 40
            Me.columnApprovalLevelRequired.AllowDBNull = false
            Me.columnApprovalLevelRequired.Caption = "Approval Level Required"
            Me.columnApprovalLevelCurrent.AllowDBNull = false
            Me.columnApprovalLevelCurrent.Caption = "Approval Level Current"
            Me.columnAcSupPurchaseOrderMID.Caption = "Purchase Order Number"
            Me.columnAcSupPurchaseOrderMID.MaxLength = 20
            Me.columnAcSupplierName.AllowDBNull = false
            Me.columnAcSupplierName.Caption = "Supplier Name"
            Me.columnAcSupplierName.MaxLength = 100
            Me.columnAcTermDesc.Caption = "Term Description"
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAccountDescTrade.AllowDBNull = false
            Me.columnAccountDescTrade.Caption = "Account Description (Trade Creditor Control)"
            Me.columnAccountDescTrade.MaxLength = 100
            Me.columnAccountDescTax.AllowDBNull = false
            Me.columnAccountDescTax.Caption = "Account Description (Purchase Tax)"
            Me.columnAccountDescTax.MaxLength = 100
            Me.columnAccountDescDiscount.AllowDBNull = false
            Me.columnAccountDescDiscount.Caption = "Account Description (Purchase Discount)"
            Me.columnAccountDescDiscount.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Account Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Account Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnIsAllowExceedCreditLimit.Caption = "Allowed Exceed Credit Limit"
            Me.columnIsAllowExceedCreditLimit.DefaultValue = CType("Y",String)
            Me.columnIsAllowExceedCreditLimit.MaxLength = 1
            Me.columnIsAllowExceedCreditTerm.Caption = "Allowed Exceed Credit Term"
            Me.columnIsAllowExceedCreditTerm.DefaultValue = CType("Y",String)
            Me.columnIsAllowExceedCreditTerm.MaxLength = 1
            Me.columnLocalCreditLimit.Caption = "Local Credit Limit"
            Me.columnLocalCreditLimit.DefaultValue = CType(0,Decimal)
            Me.columnLocalBalanceAmount.Caption = "Local Outstanding Amount"
            Me.columnLocalBalanceAmount.DefaultValue = CType(0,Decimal)
            Me.columnLongestOutstandingDate.Caption = "Longest Outstanding Date"
            Me.columnLongestOustandingDays.Caption = "Longest Oustanding Days"
            Me.columnLongestOustandingDays.DefaultValue = CType(0,Integer)
            Me.columnIsExceedCreditTerm.Caption = "Exceed Credit Term"
            Me.columnIsExceedCreditTerm.DefaultValue = CType("N",String)
            Me.columnIsExceedCreditTerm.MaxLength = 1
            Me.columnIsExceedCreditLimit.Caption = "Exceed Credit Limit"
            Me.columnIsExceedCreditLimit.DefaultValue = CType("N",String)
            Me.columnIsExceedCreditLimit.MaxLength = 1
            Me.columnTermDays.Caption = "Term Days"
            Me.columnTermDays.DefaultValue = CType(0,Integer)
            Me.columnAcShippingMethodDesc.Caption = "Shipping Method Description"
            Me.columnAcShippingMethodDesc.MaxLength = 100
            Me.columnAcApprovalDocumentFlowID.AllowDBNull = false
            Me.columnAcApprovalDocumentFlowID.Caption = "Approval Document Flow ID"
            Me.columnAcApprovalDocumentFlowID.MaxLength = 100
            Me.columnAcStockDepartmentID.AllowDBNull = false
            Me.columnAcStockDepartmentID.Caption = "Stock Department ID"
            Me.columnAcStockDepartmentID.MaxLength = 100
            Me.columnIsEnableStockControlByStockDepartment.AllowDBNull = false
            Me.columnIsEnableStockControlByStockDepartment.Caption = "Enable Stock Control by Stock Department"
            Me.columnIsEnableStockControlByStockDepartment.DefaultValue = CType("N",String)
            Me.columnIsEnableStockControlByStockDepartment.MaxLength = 1
            Me.columnApprovalTier.AllowDBNull = false
            Me.columnApprovalTier.Caption = "Approval Tier"
            Me.columnApprovalTier.DefaultValue = CType(0,Integer)
            Me.columnApprovalTierAmountFrom.AllowDBNull = false
            Me.columnApprovalTierAmountFrom.Caption = "Approval Tier Amount From"
            Me.columnApprovalTierAmountFrom.DefaultValue = CType(0,Decimal)
            Me.columnApprovalTierAmountTo.AllowDBNull = false
            Me.columnApprovalTierAmountTo.Caption = "Approval Tier Amount To"
            Me.columnApprovalTierAmountTo.DefaultValue = CType(0,Decimal)
            Me.columnApprovalUserCountRequired.AllowDBNull = false
            Me.columnApprovalUserCountRequired.Caption = "Approval User Count Required"
            Me.columnApprovalUserCountRequired.DefaultValue = CType(0,Integer)
            Me.columnApprovalUserCountCurrent.AllowDBNull = false
            Me.columnApprovalUserCountCurrent.Caption = "Approval User Count Current"
            Me.columnApprovalUserCountCurrent.DefaultValue = CType(0,Integer)
            Me.columnIsEnableAutoApproval.AllowDBNull = false
            Me.columnIsEnableAutoApproval.Caption = "Enable Auto Approval"
            Me.columnIsEnableAutoApproval.DefaultValue = CType("N",String)
            Me.columnIsEnableAutoApproval.MaxLength = 1
            Me.columnAutoApprovalAction.AllowDBNull = false
            Me.columnAutoApprovalAction.Caption = "Auto Approval Action"
            Me.columnAutoApprovalAction.MaxLength = 20
            Me.columnAutoApprovalCutOffGracePeriodInHour.AllowDBNull = false
            Me.columnAutoApprovalCutOffGracePeriodInHour.Caption = "Auto Approval Cut-Off Grace Period In Hour"
            Me.columnAutoApprovalCutOffGracePeriodInHour.DefaultValue = CType(0,Integer)
            Me.columnAutoApprovalCutOffDayID.AllowDBNull = false
            Me.columnAutoApprovalCutOffDayID.Caption = "Auto Approval Cut Off Day ID"
            Me.columnAutoApprovalCutOffDayID.DefaultValue = CType(0,Integer)
            Me.columnAutoApprovalCutOffHourID.AllowDBNull = false
            Me.columnAutoApprovalCutOffHourID.Caption = "Auto Approval Cut Off Hour ID"
            Me.columnAutoApprovalCutOffHourID.DefaultValue = CType(0,Integer)
            Me.columnAutoApprovalCutOffDayOfWeek.Caption = "Auto Approval Cut Off Day Of Week"
            Me.columnAutoApprovalCutOffDayOfWeek.MaxLength = 20
            Me.columnAutoApprovalCutOffTimeID.Caption = "Auto Approval Cut Off Time ID"
            Me.columnAutoApprovalCutOffTimeID.MaxLength = 20
            Me.columnAutoApprovalDateScheduled.Caption = "Auto Approval Date Scheduled"
            Me.columnAutoApprovalDatePerformed.Caption = "Auto Approval Date Performed"
            Me.columnApprovalRequestDate.AllowDBNull = false
            Me.columnApprovalRequestDate.Caption = "Approval Request Date"
            Me.columnPurchaseOrderExpiryDate.Caption = "PO Expiry Date"
            Me.columnDocumentItemTotalPriceWithoutGST_Cost.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithoutGST_Cost.Caption = "Total Cost"
            Me.columnDocumentItemTotalPriceWithoutGST_Cost.DefaultValue = CType(0,Decimal)
            Me.columnDocumentItemTotalPriceWithoutGST_Sell.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithoutGST_Sell.Caption = "Total Selling"
            Me.columnDocumentItemTotalPriceWithoutGST_Sell.DefaultValue = CType(0,Decimal)
            Me.columnDocumentGrossProfitAmount.AllowDBNull = false
            Me.columnDocumentGrossProfitAmount.Caption = "Gross Profit"
            Me.columnDocumentGrossProfitAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentGrossProfitPercent.AllowDBNull = false
            Me.columnDocumentGrossProfitPercent.Caption = "Gross Profit (%)"
            Me.columnDocumentGrossProfitPercent.DefaultValue = CType(0,Decimal)
        End Sub
        
    End Class
    
End Class

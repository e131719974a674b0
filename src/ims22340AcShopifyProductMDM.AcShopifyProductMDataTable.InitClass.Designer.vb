Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyProductMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyProductMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShopifyProductMID = New Global.System.Data.DataColumn("AcShopifyProductMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyProductMID)
            Me.columnAcShopifyStoreID = New Global.System.Data.DataColumn("AcShopifyStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyStoreID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnShopifyBodyHTML = New Global.System.Data.DataColumn("ShopifyBodyHTML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyBodyHTML)
            Me.columnShopifyCreatedAt = New Global.System.Data.DataColumn("ShopifyCreatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCreatedAt)
            Me.columnShopifyHandle = New Global.System.Data.DataColumn("ShopifyHandle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHandle)
            Me.columnShopifyProductID = New Global.System.Data.DataColumn("ShopifyProductID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProductID)
            Me.columnShopifyImageSrc = New Global.System.Data.DataColumn("ShopifyImageSrc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyImageSrc)
            Me.columnShopifyImagesCount = New Global.System.Data.DataColumn("ShopifyImagesCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyImagesCount)
            Me.columnShopifyOptionsCount = New Global.System.Data.DataColumn("ShopifyOptionsCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyOptionsCount)
            Me.columnShopifyProductType = New Global.System.Data.DataColumn("ShopifyProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProductType)
            Me.columnShopifyPublishedAt = New Global.System.Data.DataColumn("ShopifyPublishedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPublishedAt)
            Me.columnShopifyPublishedScope = New Global.System.Data.DataColumn("ShopifyPublishedScope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPublishedScope)
            Me.columnShopifyPublished = New Global.System.Data.DataColumn("ShopifyPublished", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPublished)
            Me.columnShopifyTags = New Global.System.Data.DataColumn("ShopifyTags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTags)
            Me.columnShopifyTemplateSuffix = New Global.System.Data.DataColumn("ShopifyTemplateSuffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTemplateSuffix)
            Me.columnShopifyTitle = New Global.System.Data.DataColumn("ShopifyTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTitle)
            Me.columnShopifyMetaFieldsGlobalTitleTag = New Global.System.Data.DataColumn("ShopifyMetaFieldsGlobalTitleTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMetaFieldsGlobalTitleTag)
            Me.columnShopifyMetaFieldsGlobalDescriptionTag = New Global.System.Data.DataColumn("ShopifyMetaFieldsGlobalDescriptionTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMetaFieldsGlobalDescriptionTag)
            Me.columnShopifyUpdatedAt = New Global.System.Data.DataColumn("ShopifyUpdatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyUpdatedAt)
            Me.columnShopifyVariantsCount = New Global.System.Data.DataColumn("ShopifyVariantsCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantsCount)
            Me.columnShopifyVendor = New Global.System.Data.DataColumn("ShopifyVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVendor)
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
            Me.columnShopifyVariantBarcode = New Global.System.Data.DataColumn("ShopifyVariantBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantBarcode)
            Me.columnShopifyVariantCompareAtPrice = New Global.System.Data.DataColumn("ShopifyVariantCompareAtPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantCompareAtPrice)
            Me.columnShopifyVariantCreatedAt = New Global.System.Data.DataColumn("ShopifyVariantCreatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantCreatedAt)
            Me.columnShopifyVariantFulfillmentService = New Global.System.Data.DataColumn("ShopifyVariantFulfillmentService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantFulfillmentService)
            Me.columnShopifyVariantGrams = New Global.System.Data.DataColumn("ShopifyVariantGrams", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantGrams)
            Me.columnShopifyVariantID = New Global.System.Data.DataColumn("ShopifyVariantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantID)
            Me.columnShopifyVariantImageID = New Global.System.Data.DataColumn("ShopifyVariantImageID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantImageID)
            Me.columnShopifyVariantInventoryManagement = New Global.System.Data.DataColumn("ShopifyVariantInventoryManagement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantInventoryManagement)
            Me.columnShopifyVariantInventoryPolicy = New Global.System.Data.DataColumn("ShopifyVariantInventoryPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantInventoryPolicy)
            Me.columnShopifyVariantInventoryQuantity = New Global.System.Data.DataColumn("ShopifyVariantInventoryQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantInventoryQuantity)
            Me.columnShopifyVariantOldInventoryQuantity = New Global.System.Data.DataColumn("ShopifyVariantOldInventoryQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantOldInventoryQuantity)
            Me.columnShopifyVariantInventoryQuantityAdjustment = New Global.System.Data.DataColumn("ShopifyVariantInventoryQuantityAdjustment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantInventoryQuantityAdjustment)
            Me.columnShopifyVariantMetafield = New Global.System.Data.DataColumn("ShopifyVariantMetafield", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantMetafield)
            Me.columnShopifyVariantOption = New Global.System.Data.DataColumn("ShopifyVariantOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantOption)
            Me.columnShopifyVariantPosition = New Global.System.Data.DataColumn("ShopifyVariantPosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantPosition)
            Me.columnShopifyVariantPrice = New Global.System.Data.DataColumn("ShopifyVariantPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantPrice)
            Me.columnShopifyVariantRequiresShipping = New Global.System.Data.DataColumn("ShopifyVariantRequiresShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantRequiresShipping)
            Me.columnShopifyVariantSKU = New Global.System.Data.DataColumn("ShopifyVariantSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantSKU)
            Me.columnShopifyVariantTaxable = New Global.System.Data.DataColumn("ShopifyVariantTaxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantTaxable)
            Me.columnShopifyVariantTitle = New Global.System.Data.DataColumn("ShopifyVariantTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantTitle)
            Me.columnShopifyVariantUpdatedAt = New Global.System.Data.DataColumn("ShopifyVariantUpdatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantUpdatedAt)
            Me.columnShopifyVariantWeight = New Global.System.Data.DataColumn("ShopifyVariantWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantWeight)
            Me.columnShopifyVariantWeightUnit = New Global.System.Data.DataColumn("ShopifyVariantWeightUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantWeightUnit)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnIsNewProductForShopify = New Global.System.Data.DataColumn("IsNewProductForShopify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNewProductForShopify)
            Me.columnIsStockBind = New Global.System.Data.DataColumn("IsStockBind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockBind)
            Me.columnIsPendingDeleteFromShopify = New Global.System.Data.DataColumn("IsPendingDeleteFromShopify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPendingDeleteFromShopify)
            Me.columnIsProposedNewVariantPrice = New Global.System.Data.DataColumn("IsProposedNewVariantPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProposedNewVariantPrice)
            Me.columnIsProposedNewProductType = New Global.System.Data.DataColumn("IsProposedNewProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProposedNewProductType)
            Me.columnIsProposedNewVendor = New Global.System.Data.DataColumn("IsProposedNewVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProposedNewVendor)
            Me.columnIsProposedNewVariantSKU = New Global.System.Data.DataColumn("IsProposedNewVariantSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProposedNewVariantSKU)
            Me.columnIsProposedNewVariantBarcode = New Global.System.Data.DataColumn("IsProposedNewVariantBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProposedNewVariantBarcode)
            Me.columnIsProposedNewVariantInventoryQuantity = New Global.System.Data.DataColumn("IsProposedNewVariantInventoryQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProposedNewVariantInventoryQuantity)
            Me.columnProposedVariantPrice = New Global.System.Data.DataColumn("ProposedVariantPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedVariantPrice)
            Me.columnProposedVariantTaxable = New Global.System.Data.DataColumn("ProposedVariantTaxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedVariantTaxable)
            Me.columnProposedProductType = New Global.System.Data.DataColumn("ProposedProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedProductType)
            Me.columnProposedVendor = New Global.System.Data.DataColumn("ProposedVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedVendor)
            Me.columnProposedVariantSKU = New Global.System.Data.DataColumn("ProposedVariantSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedVariantSKU)
            Me.columnProposedVariantBarcode = New Global.System.Data.DataColumn("ProposedVariantBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedVariantBarcode)
            Me.columnProposedVariantInventoryQuantity = New Global.System.Data.DataColumn("ProposedVariantInventoryQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedVariantInventoryQuantity)
            Me.columnProposedBy = New Global.System.Data.DataColumn("ProposedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedBy)
            Me.columnProposedDate = New Global.System.Data.DataColumn("ProposedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposedDate)
            Me.columnIsSyncVariantPrice = New Global.System.Data.DataColumn("IsSyncVariantPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSyncVariantPrice)
            Me.columnIsSyncProductType = New Global.System.Data.DataColumn("IsSyncProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSyncProductType)
            Me.columnIsSyncVendor = New Global.System.Data.DataColumn("IsSyncVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSyncVendor)
            Me.columnIsSyncVariantSKU = New Global.System.Data.DataColumn("IsSyncVariantSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSyncVariantSKU)
            Me.columnIsSyncVariantBarcode = New Global.System.Data.DataColumn("IsSyncVariantBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSyncVariantBarcode)
            Me.columnIsSyncVariantInventoryQuantity = New Global.System.Data.DataColumn("IsSyncVariantInventoryQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSyncVariantInventoryQuantity)
            Me.columnIsProcessError = New Global.System.Data.DataColumn("IsProcessError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProcessError)
            Me.columnProcessLog = New Global.System.Data.DataColumn("ProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessLog)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockISBN = New Global.System.Data.DataColumn("StockISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockISBN)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShopifyProductM", New Global.System.Data.DataColumn() {Me.columnAcShopifyProductMID}, true))
            Me.columnAcShopifyProductMID.AllowDBNull = false
            Me.columnAcShopifyProductMID.Unique = true
            Me.columnAcShopifyProductMID.Caption = "Tran ID"
            Me.columnAcShopifyProductMID.MaxLength = 40
            Me.columnAcShopifyStoreID.AllowDBNull = false
            Me.columnAcShopifyStoreID.Caption = "Store ID"
            Me.columnAcShopifyStoreID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnShopifyBodyHTML.Caption = "Shopify Body HTML"
            Me.columnShopifyCreatedAt.Caption = "Shopify Created At"
            Me.columnShopifyCreatedAt.MaxLength = 30
            Me.columnShopifyHandle.Caption = "Shopify Handle"
            Me.columnShopifyHandle.MaxLength = 255
            Me.columnShopifyProductID.Caption = "Shopify Product ID"
            Me.columnShopifyImageSrc.Caption = "Shopify Image Source"
            Me.columnShopifyImageSrc.MaxLength = 300
            Me.columnShopifyImagesCount.AllowDBNull = false
            Me.columnShopifyImagesCount.Caption = "Shopify Images Count"
            Me.columnShopifyOptionsCount.AllowDBNull = false
            Me.columnShopifyOptionsCount.Caption = "Shopify Options Count"
            Me.columnShopifyProductType.Caption = "Shopify Product Type"
            Me.columnShopifyProductType.MaxLength = 100
            Me.columnShopifyPublishedAt.Caption = "Shopify Published At"
            Me.columnShopifyPublishedAt.MaxLength = 30
            Me.columnShopifyPublishedScope.Caption = "Shopify Published Scope"
            Me.columnShopifyPublishedScope.MaxLength = 30
            Me.columnShopifyPublished.Caption = "Published Product?"
            Me.columnShopifyPublished.DefaultValue = CType("true",String)
            Me.columnShopifyPublished.MaxLength = 10
            Me.columnShopifyTags.Caption = "Shopify Tags"
            Me.columnShopifyTemplateSuffix.Caption = "Shopify Template Suffix"
            Me.columnShopifyTemplateSuffix.MaxLength = 100
            Me.columnShopifyTitle.Caption = "Shopify Title"
            Me.columnShopifyTitle.MaxLength = 1024
            Me.columnShopifyMetaFieldsGlobalTitleTag.Caption = "Shopify Meta Fields Global Title Tag"
            Me.columnShopifyMetaFieldsGlobalDescriptionTag.Caption = "Shopify Meta Fields Global Description Tag"
            Me.columnShopifyUpdatedAt.Caption = "Shopify Updated At"
            Me.columnShopifyUpdatedAt.MaxLength = 30
            Me.columnShopifyVariantsCount.AllowDBNull = false
            Me.columnShopifyVariantsCount.Caption = "Shopify Variants Count"
            Me.columnShopifyVendor.Caption = "Shopify Vendor"
            Me.columnShopifyVendor.MaxLength = 100
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnShopifyVariantBarcode.Caption = "Shopify Barcode"
            Me.columnShopifyVariantBarcode.MaxLength = 30
            Me.columnShopifyVariantCompareAtPrice.Caption = "Shopify Compare At Price"
            Me.columnShopifyVariantCreatedAt.Caption = "Shopify Created At"
            Me.columnShopifyVariantCreatedAt.MaxLength = 30
            Me.columnShopifyVariantFulfillmentService.Caption = "Shopify Fulfillment Service"
            Me.columnShopifyVariantFulfillmentService.MaxLength = 30
            Me.columnShopifyVariantGrams.Caption = "Shopify Grams"
            Me.columnShopifyVariantGrams.MaxLength = 10
            Me.columnShopifyVariantID.Caption = "Shopify VariantID"
            Me.columnShopifyVariantImageID.Caption = "Shopify Image ID"
            Me.columnShopifyVariantInventoryManagement.Caption = "Shopify Inventory Management"
            Me.columnShopifyVariantInventoryManagement.MaxLength = 10
            Me.columnShopifyVariantInventoryPolicy.Caption = "Shopify Inventory Policy"
            Me.columnShopifyVariantInventoryPolicy.MaxLength = 10
            Me.columnShopifyVariantInventoryQuantity.Caption = "Shopify Inventory Quantity"
            Me.columnShopifyVariantOldInventoryQuantity.Caption = "Shopify Old Inventory Quantity"
            Me.columnShopifyVariantInventoryQuantityAdjustment.Caption = "Shopify Inventory Quantity Adjustment"
            Me.columnShopifyVariantMetafield.Caption = "Shopify Metafield"
            Me.columnShopifyVariantMetafield.MaxLength = 300
            Me.columnShopifyVariantOption.Caption = "Shopify Option"
            Me.columnShopifyVariantOption.MaxLength = 30
            Me.columnShopifyVariantPosition.Caption = "Shopify Position"
            Me.columnShopifyVariantPrice.Caption = "Shopify Price"
            Me.columnShopifyVariantRequiresShipping.Caption = "Shopify Requires Shipping"
            Me.columnShopifyVariantRequiresShipping.MaxLength = 10
            Me.columnShopifyVariantSKU.Caption = "Shopify SKU"
            Me.columnShopifyVariantSKU.MaxLength = 20
            Me.columnShopifyVariantTaxable.Caption = "Shopify Taxable"
            Me.columnShopifyVariantTaxable.MaxLength = 10
            Me.columnShopifyVariantTitle.Caption = "Shopify Title"
            Me.columnShopifyVariantTitle.MaxLength = 1024
            Me.columnShopifyVariantUpdatedAt.Caption = "Shopify Updated At"
            Me.columnShopifyVariantUpdatedAt.MaxLength = 30
            Me.columnShopifyVariantWeight.Caption = "Shopify Weight"
            Me.columnShopifyVariantWeightUnit.Caption = "Shopify Weight Unit"
            Me.columnShopifyVariantWeightUnit.MaxLength = 20
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnIsNewProductForShopify.Caption = "Is New Product For Shopify"
            Me.columnIsStockBind.Caption = "Is Stock Bind"
            Me.columnIsPendingDeleteFromShopify.AllowDBNull = false
            Me.columnIsPendingDeleteFromShopify.Caption = "Is Pending Delete From Shopify"
            Me.columnIsPendingDeleteFromShopify.DefaultValue = CType("N",String)
            Me.columnIsPendingDeleteFromShopify.MaxLength = 1
            Me.columnIsProposedNewVariantPrice.AllowDBNull = false
            Me.columnIsProposedNewVariantPrice.Caption = "Is Proposed New Variant Price"
            Me.columnIsProposedNewVariantPrice.DefaultValue = CType("N",String)
            Me.columnIsProposedNewVariantPrice.MaxLength = 1
            Me.columnIsProposedNewProductType.AllowDBNull = false
            Me.columnIsProposedNewProductType.Caption = "Is Proposed New Product Type"
            Me.columnIsProposedNewProductType.DefaultValue = CType("N",String)
            Me.columnIsProposedNewProductType.MaxLength = 1
            Me.columnIsProposedNewVendor.AllowDBNull = false
            Me.columnIsProposedNewVendor.Caption = "Is Proposed New Vendor"
            Me.columnIsProposedNewVendor.DefaultValue = CType("N",String)
            Me.columnIsProposedNewVendor.MaxLength = 1
            Me.columnIsProposedNewVariantSKU.AllowDBNull = false
            Me.columnIsProposedNewVariantSKU.Caption = "Is Proposed New Variant SKU"
            Me.columnIsProposedNewVariantSKU.DefaultValue = CType("N",String)
            Me.columnIsProposedNewVariantSKU.MaxLength = 1
            Me.columnIsProposedNewVariantBarcode.AllowDBNull = false
            Me.columnIsProposedNewVariantBarcode.Caption = "Is Proposed New Variant Barcode"
            Me.columnIsProposedNewVariantBarcode.DefaultValue = CType("N",String)
            Me.columnIsProposedNewVariantBarcode.MaxLength = 1
            Me.columnIsProposedNewVariantInventoryQuantity.Caption = "Is Proposed New Quantity"
            Me.columnIsProposedNewVariantInventoryQuantity.DefaultValue = CType("N",String)
            Me.columnIsProposedNewVariantInventoryQuantity.MaxLength = 1
            Me.columnProposedVariantPrice.Caption = "Proposed Price"
            Me.columnProposedVariantPrice.DefaultValue = CType(0,Decimal)
            Me.columnProposedVariantTaxable.Caption = "Proposed Price Is Taxable"
            Me.columnProposedVariantTaxable.DefaultValue = CType("false",String)
            Me.columnProposedVariantTaxable.MaxLength = 10
            Me.columnProposedProductType.Caption = "Proposed Product Type"
            Me.columnProposedProductType.MaxLength = 100
            Me.columnProposedVendor.Caption = "Proposed Vendor"
            Me.columnProposedVendor.MaxLength = 100
            Me.columnProposedVariantSKU.Caption = "Proposed SKU"
            Me.columnProposedVariantSKU.MaxLength = 20
            Me.columnProposedVariantBarcode.Caption = "Proposed Barcode"
            Me.columnProposedVariantBarcode.MaxLength = 30
            Me.columnProposedVariantInventoryQuantity.Caption = "Proposed Quantity"
            Me.columnProposedVariantInventoryQuantity.DefaultValue = CType(0,Integer)
            Me.columnProposedBy.Caption = "Proposed By"
            Me.columnProposedDate.Caption = "Proposed Date"
            Me.columnIsSyncVariantPrice.AllowDBNull = false
            Me.columnIsSyncVariantPrice.Caption = "Is Sync Price"
            Me.columnIsSyncVariantPrice.DefaultValue = CType("Y",String)
            Me.columnIsSyncVariantPrice.MaxLength = 1
            Me.columnIsSyncProductType.AllowDBNull = false
            Me.columnIsSyncProductType.Caption = "Is Sync Product Type"
            Me.columnIsSyncProductType.DefaultValue = CType("Y",String)
            Me.columnIsSyncProductType.MaxLength = 1
            Me.columnIsSyncVendor.AllowDBNull = false
            Me.columnIsSyncVendor.Caption = "Is Sync Vendor"
            Me.columnIsSyncVendor.DefaultValue = CType("Y",String)
            Me.columnIsSyncVendor.MaxLength = 1
            Me.columnIsSyncVariantSKU.AllowDBNull = false
            Me.columnIsSyncVariantSKU.Caption = "Is Sync SKU"
            Me.columnIsSyncVariantSKU.DefaultValue = CType("Y",String)
            Me.columnIsSyncVariantSKU.MaxLength = 1
            Me.columnIsSyncVariantBarcode.AllowDBNull = false
            Me.columnIsSyncVariantBarcode.Caption = "Is Sync Barcode"
            Me.columnIsSyncVariantBarcode.DefaultValue = CType("Y",String)
            Me.columnIsSyncVariantBarcode.MaxLength = 1
            Me.columnIsSyncVariantInventoryQuantity.AllowDBNull = false
            Me.columnIsSyncVariantInventoryQuantity.Caption = "Is Sync Quantity"
            Me.columnIsSyncVariantInventoryQuantity.DefaultValue = CType("Y",String)
            Me.columnIsSyncVariantInventoryQuantity.MaxLength = 1
            Me.columnIsProcessError.AllowDBNull = false
            Me.columnIsProcessError.Caption = "Is Process Error"
            Me.columnIsProcessError.DefaultValue = CType("N",String)
            Me.columnIsProcessError.MaxLength = 1
            Me.columnProcessLog.Caption = "Process Log"
            Me.columnStockDescription1.Caption = "Stock Description"
            Me.columnStockDescription1.MaxLength = 100
            Me.columnStockISBN.Caption = "ISBN"
            Me.columnStockISBN.MaxLength = 100
            Me.columnStockArticleNo.Caption = "Article Number"
            Me.columnStockArticleNo.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcShopifyProductMRow() As AcShopifyProductMRow
            Return CType(Me.NewRow,AcShopifyProductMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShopifyProductMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShopifyProductMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShopifyProductMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductMRowChanged(Me, New AcShopifyProductMRowChangeEvent(CType(e.Row,AcShopifyProductMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

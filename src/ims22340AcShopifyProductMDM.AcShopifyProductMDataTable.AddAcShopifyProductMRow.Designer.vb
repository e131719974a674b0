Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyProductMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyProductMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcShopifyProductMRow( _
                    ByVal AcShopifyProductMID As String,  _
                    ByVal AcShopifyStoreID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal ShopifyBodyHTML As String,  _
                    ByVal ShopifyCreatedAt As String,  _
                    ByVal ShopifyHandle As String,  _
                    ByVal ShopifyProductID As Long,  _
                    ByVal ShopifyImageSrc As String,  _
                    ByVal ShopifyImagesCount As Integer,  _
                    ByVal ShopifyOptionsCount As Integer,  _
                    ByVal ShopifyProductType As String,  _
                    ByVal ShopifyPublishedAt As String,  _
                    ByVal ShopifyPublishedScope As String,  _
                    ByVal ShopifyPublished As String,  _
                    ByVal ShopifyTags As String,  _
                    ByVal ShopifyTemplateSuffix As String,  _
                    ByVal ShopifyTitle As String,  _
                    ByVal ShopifyMetaFieldsGlobalTitleTag As String,  _
                    ByVal ShopifyMetaFieldsGlobalDescriptionTag As String,  _
                    ByVal ShopifyUpdatedAt As String,  _
                    ByVal ShopifyVariantsCount As Integer,  _
                    ByVal ShopifyVendor As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal ShopifyVariantBarcode As String,  _
                    ByVal ShopifyVariantCompareAtPrice As Decimal,  _
                    ByVal ShopifyVariantCreatedAt As String,  _
                    ByVal ShopifyVariantFulfillmentService As String,  _
                    ByVal ShopifyVariantGrams As String,  _
                    ByVal ShopifyVariantID As Long,  _
                    ByVal ShopifyVariantImageID As Long,  _
                    ByVal ShopifyVariantInventoryManagement As String,  _
                    ByVal ShopifyVariantInventoryPolicy As String,  _
                    ByVal ShopifyVariantInventoryQuantity As Integer,  _
                    ByVal ShopifyVariantOldInventoryQuantity As Integer,  _
                    ByVal ShopifyVariantInventoryQuantityAdjustment As Integer,  _
                    ByVal ShopifyVariantMetafield As String,  _
                    ByVal ShopifyVariantOption As String,  _
                    ByVal ShopifyVariantPosition As Integer,  _
                    ByVal ShopifyVariantPrice As Decimal,  _
                    ByVal ShopifyVariantRequiresShipping As String,  _
                    ByVal ShopifyVariantSKU As String,  _
                    ByVal ShopifyVariantTaxable As String,  _
                    ByVal ShopifyVariantTitle As String,  _
                    ByVal ShopifyVariantUpdatedAt As String,  _
                    ByVal ShopifyVariantWeight As Decimal,  _
                    ByVal ShopifyVariantWeightUnit As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal IsNewProductForShopify As String,  _
                    ByVal IsStockBind As String,  _
                    ByVal IsPendingDeleteFromShopify As String,  _
                    ByVal IsProposedNewVariantPrice As String,  _
                    ByVal IsProposedNewProductType As String,  _
                    ByVal IsProposedNewVendor As String,  _
                    ByVal IsProposedNewVariantSKU As String,  _
                    ByVal IsProposedNewVariantBarcode As String,  _
                    ByVal IsProposedNewVariantInventoryQuantity As String,  _
                    ByVal ProposedVariantPrice As Decimal,  _
                    ByVal ProposedVariantTaxable As String,  _
                    ByVal ProposedProductType As String,  _
                    ByVal ProposedVendor As String,  _
                    ByVal ProposedVariantSKU As String,  _
                    ByVal ProposedVariantBarcode As String,  _
                    ByVal ProposedVariantInventoryQuantity As Integer,  _
                    ByVal ProposedBy As String,  _
                    ByVal ProposedDate As Date,  _
                    ByVal IsSyncVariantPrice As String,  _
                    ByVal IsSyncProductType As String,  _
                    ByVal IsSyncVendor As String,  _
                    ByVal IsSyncVariantSKU As String,  _
                    ByVal IsSyncVariantBarcode As String,  _
                    ByVal IsSyncVariantInventoryQuantity As String,  _
                    ByVal IsProcessError As String,  _
                    ByVal ProcessLog As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockISBN As String,  _
                    ByVal StockArticleNo As String) As AcShopifyProductMRow
            Dim rowAcShopifyProductMRow As AcShopifyProductMRow = CType(Me.NewRow,AcShopifyProductMRow)
            Dim columnValuesArray() As Object = New Object() {AcShopifyProductMID, AcShopifyStoreID, AcCompanyID, ShopifyBodyHTML, ShopifyCreatedAt, ShopifyHandle, ShopifyProductID, ShopifyImageSrc, ShopifyImagesCount, ShopifyOptionsCount, ShopifyProductType, ShopifyPublishedAt, ShopifyPublishedScope, ShopifyPublished, ShopifyTags, ShopifyTemplateSuffix, ShopifyTitle, ShopifyMetaFieldsGlobalTitleTag, ShopifyMetaFieldsGlobalDescriptionTag, ShopifyUpdatedAt, ShopifyVariantsCount, ShopifyVendor, CreateBy, CreateDate, EditBy, EditDate, Stamp, ShopifyVariantBarcode, ShopifyVariantCompareAtPrice, ShopifyVariantCreatedAt, ShopifyVariantFulfillmentService, ShopifyVariantGrams, ShopifyVariantID, ShopifyVariantImageID, ShopifyVariantInventoryManagement, ShopifyVariantInventoryPolicy, ShopifyVariantInventoryQuantity, ShopifyVariantOldInventoryQuantity, ShopifyVariantInventoryQuantityAdjustment, ShopifyVariantMetafield, ShopifyVariantOption, ShopifyVariantPosition, ShopifyVariantPrice, ShopifyVariantRequiresShipping, ShopifyVariantSKU, ShopifyVariantTaxable, ShopifyVariantTitle, ShopifyVariantUpdatedAt, ShopifyVariantWeight, ShopifyVariantWeightUnit, AcStockID, AcStockUOMID, IsNewProductForShopify, IsStockBind, IsPendingDeleteFromShopify, IsProposedNewVariantPrice, IsProposedNewProductType, IsProposedNewVendor, IsProposedNewVariantSKU, IsProposedNewVariantBarcode, IsProposedNewVariantInventoryQuantity, ProposedVariantPrice, ProposedVariantTaxable, ProposedProductType, ProposedVendor, ProposedVariantSKU, ProposedVariantBarcode, ProposedVariantInventoryQuantity, ProposedBy, ProposedDate, IsSyncVariantPrice, IsSyncProductType, IsSyncVendor, IsSyncVariantSKU, IsSyncVariantBarcode, IsSyncVariantInventoryQuantity, IsProcessError, ProcessLog, StockDescription1, StockISBN, StockArticleNo}
            rowAcShopifyProductMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShopifyProductMRow)
            Return rowAcShopifyProductMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcShopifyProductMID(ByVal AcShopifyProductMID As String) As AcShopifyProductMRow
            Return CType(Me.Rows.Find(New Object() {AcShopifyProductMID}),AcShopifyProductMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShopifyProductMDataTable = CType(MyBase.Clone,AcShopifyProductMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShopifyProductMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcShopifyProductMID = MyBase.Columns("AcShopifyProductMID")
            Me.columnAcShopifyStoreID = MyBase.Columns("AcShopifyStoreID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnShopifyBodyHTML = MyBase.Columns("ShopifyBodyHTML")
            Me.columnShopifyCreatedAt = MyBase.Columns("ShopifyCreatedAt")
            Me.columnShopifyHandle = MyBase.Columns("ShopifyHandle")
            Me.columnShopifyProductID = MyBase.Columns("ShopifyProductID")
            Me.columnShopifyImageSrc = MyBase.Columns("ShopifyImageSrc")
            Me.columnShopifyImagesCount = MyBase.Columns("ShopifyImagesCount")
            Me.columnShopifyOptionsCount = MyBase.Columns("ShopifyOptionsCount")
            Me.columnShopifyProductType = MyBase.Columns("ShopifyProductType")
            Me.columnShopifyPublishedAt = MyBase.Columns("ShopifyPublishedAt")
            Me.columnShopifyPublishedScope = MyBase.Columns("ShopifyPublishedScope")
            Me.columnShopifyPublished = MyBase.Columns("ShopifyPublished")
            Me.columnShopifyTags = MyBase.Columns("ShopifyTags")
            Me.columnShopifyTemplateSuffix = MyBase.Columns("ShopifyTemplateSuffix")
            Me.columnShopifyTitle = MyBase.Columns("ShopifyTitle")
            Me.columnShopifyMetaFieldsGlobalTitleTag = MyBase.Columns("ShopifyMetaFieldsGlobalTitleTag")
            Me.columnShopifyMetaFieldsGlobalDescriptionTag = MyBase.Columns("ShopifyMetaFieldsGlobalDescriptionTag")
            Me.columnShopifyUpdatedAt = MyBase.Columns("ShopifyUpdatedAt")
            Me.columnShopifyVariantsCount = MyBase.Columns("ShopifyVariantsCount")
            Me.columnShopifyVendor = MyBase.Columns("ShopifyVendor")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnShopifyVariantBarcode = MyBase.Columns("ShopifyVariantBarcode")
            Me.columnShopifyVariantCompareAtPrice = MyBase.Columns("ShopifyVariantCompareAtPrice")
            Me.columnShopifyVariantCreatedAt = MyBase.Columns("ShopifyVariantCreatedAt")
            Me.columnShopifyVariantFulfillmentService = MyBase.Columns("ShopifyVariantFulfillmentService")
            Me.columnShopifyVariantGrams = MyBase.Columns("ShopifyVariantGrams")
            Me.columnShopifyVariantID = MyBase.Columns("ShopifyVariantID")
            Me.columnShopifyVariantImageID = MyBase.Columns("ShopifyVariantImageID")
            Me.columnShopifyVariantInventoryManagement = MyBase.Columns("ShopifyVariantInventoryManagement")
            Me.columnShopifyVariantInventoryPolicy = MyBase.Columns("ShopifyVariantInventoryPolicy")
            Me.columnShopifyVariantInventoryQuantity = MyBase.Columns("ShopifyVariantInventoryQuantity")
            Me.columnShopifyVariantOldInventoryQuantity = MyBase.Columns("ShopifyVariantOldInventoryQuantity")
            Me.columnShopifyVariantInventoryQuantityAdjustment = MyBase.Columns("ShopifyVariantInventoryQuantityAdjustment")
            Me.columnShopifyVariantMetafield = MyBase.Columns("ShopifyVariantMetafield")
            Me.columnShopifyVariantOption = MyBase.Columns("ShopifyVariantOption")
            Me.columnShopifyVariantPosition = MyBase.Columns("ShopifyVariantPosition")
            Me.columnShopifyVariantPrice = MyBase.Columns("ShopifyVariantPrice")
            Me.columnShopifyVariantRequiresShipping = MyBase.Columns("ShopifyVariantRequiresShipping")
            Me.columnShopifyVariantSKU = MyBase.Columns("ShopifyVariantSKU")
            Me.columnShopifyVariantTaxable = MyBase.Columns("ShopifyVariantTaxable")
            Me.columnShopifyVariantTitle = MyBase.Columns("ShopifyVariantTitle")
            Me.columnShopifyVariantUpdatedAt = MyBase.Columns("ShopifyVariantUpdatedAt")
            Me.columnShopifyVariantWeight = MyBase.Columns("ShopifyVariantWeight")
            Me.columnShopifyVariantWeightUnit = MyBase.Columns("ShopifyVariantWeightUnit")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnIsNewProductForShopify = MyBase.Columns("IsNewProductForShopify")
            Me.columnIsStockBind = MyBase.Columns("IsStockBind")
            Me.columnIsPendingDeleteFromShopify = MyBase.Columns("IsPendingDeleteFromShopify")
            Me.columnIsProposedNewVariantPrice = MyBase.Columns("IsProposedNewVariantPrice")
            Me.columnIsProposedNewProductType = MyBase.Columns("IsProposedNewProductType")
            Me.columnIsProposedNewVendor = MyBase.Columns("IsProposedNewVendor")
            Me.columnIsProposedNewVariantSKU = MyBase.Columns("IsProposedNewVariantSKU")
            Me.columnIsProposedNewVariantBarcode = MyBase.Columns("IsProposedNewVariantBarcode")
            Me.columnIsProposedNewVariantInventoryQuantity = MyBase.Columns("IsProposedNewVariantInventoryQuantity")
            Me.columnProposedVariantPrice = MyBase.Columns("ProposedVariantPrice")
            Me.columnProposedVariantTaxable = MyBase.Columns("ProposedVariantTaxable")
            Me.columnProposedProductType = MyBase.Columns("ProposedProductType")
            Me.columnProposedVendor = MyBase.Columns("ProposedVendor")
            Me.columnProposedVariantSKU = MyBase.Columns("ProposedVariantSKU")
            Me.columnProposedVariantBarcode = MyBase.Columns("ProposedVariantBarcode")
            Me.columnProposedVariantInventoryQuantity = MyBase.Columns("ProposedVariantInventoryQuantity")
            Me.columnProposedBy = MyBase.Columns("ProposedBy")
            Me.columnProposedDate = MyBase.Columns("ProposedDate")
            Me.columnIsSyncVariantPrice = MyBase.Columns("IsSyncVariantPrice")
            Me.columnIsSyncProductType = MyBase.Columns("IsSyncProductType")
            Me.columnIsSyncVendor = MyBase.Columns("IsSyncVendor")
            Me.columnIsSyncVariantSKU = MyBase.Columns("IsSyncVariantSKU")
            Me.columnIsSyncVariantBarcode = MyBase.Columns("IsSyncVariantBarcode")
            Me.columnIsSyncVariantInventoryQuantity = MyBase.Columns("IsSyncVariantInventoryQuantity")
            Me.columnIsProcessError = MyBase.Columns("IsProcessError")
            Me.columnProcessLog = MyBase.Columns("ProcessLog")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnStockISBN = MyBase.Columns("StockISBN")
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
        End Sub
        
    End Class
    
End Class

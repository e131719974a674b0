Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusInvoiceDRow)
        
        Private columnAcEInvoiceItemUnitTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcPeppolTransactionDID As Global.System.Data.DataColumn
        
        Private columnAcPeppolTransactionMID As Global.System.Data.DataColumn
        
        Private columnPeppolOriginalInvoiceNo As Global.System.Data.DataColumn
        
        Private columnPeppolSellerItemName As Global.System.Data.DataColumn
        
        Private columnPeppolSellerItemID As Global.System.Data.DataColumn
        
        Private columnPeppolPurchaseOrderLineReference As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTotalIncludingTax As Global.System.Data.DataColumn
        
        Private columnItemRemarkDate1 As Global.System.Data.DataColumn
        
        Private columnItemRemarkDate2 As Global.System.Data.DataColumn
        
        Private columnPeppolInvoiceID As Global.System.Data.DataColumn
        
        Private columnLocationStockRemark As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceItemUnitTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceItemUnitTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPeppolTransactionDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPeppolTransactionDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPeppolTransactionMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPeppolTransactionMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeppolOriginalInvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeppolOriginalInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeppolSellerItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeppolSellerItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeppolSellerItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeppolSellerItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeppolPurchaseOrderLineReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeppolPurchaseOrderLineReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceItemTotalIncludingTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEInvoiceItemTotalIncludingTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemarkDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemarkDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemarkDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemarkDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeppolInvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeppolInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocationStockRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationStockRemark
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusInvoiceDRow
            Get
                Return CType(Me.Rows(index),AcCusInvoiceDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusInvoiceDRowChanging As AcCusInvoiceDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusInvoiceDRowChanged As AcCusInvoiceDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusInvoiceDRowDeleting As AcCusInvoiceDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusInvoiceDRowDeleted As AcCusInvoiceDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusInvoiceDRow(ByVal row As AcCusInvoiceDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusInvoiceDRow(ByVal AcCusInvoiceDID As String, ByVal AcCusInvoiceMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal ItemUnitPrice As Decimal, ByVal ItemQuantity As Decimal, ByVal ItemGrossTotal As Decimal, ByVal ItemDiscountType As String, ByVal ItemDiscountAmount As Decimal, ByVal ItemTotalPrice As Decimal, ByVal ItemCurrencyRate As Decimal, ByVal ItemLocalGrossTotal As Decimal, ByVal ItemLocalDiscountAmount As Decimal, ByVal ItemLocalTotalPrice As Decimal, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal ItemRemark3 As String, ByVal MatchIsActive As String, ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchItemNo As Integer, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcTaxID As String, ByVal ItemIsGSTInclusive As String, ByVal ItemIsCapitalGoods As String, ByVal ItemGSTPercent As Decimal, ByVal ItemUnitPriceInput As Decimal, ByVal ItemUnitPriceWithGST As Decimal, ByVal ItemUnitPriceWithoutGST As Decimal, ByVal ItemGrossTotalWithGST As Decimal, ByVal ItemGrossTotalWithoutGST As Decimal, ByVal ItemDiscountAmountWithGST As Decimal, ByVal ItemDiscountAmountWithoutGST As Decimal, ByVal ItemTotalPriceWithGST As Decimal, ByVal ItemTotalPriceWithoutGST As Decimal, ByVal ItemGSTAmount As Decimal, ByVal ItemLocalGSTAmount As Decimal, ByVal ItemLocalGrossTotalWithGST As Decimal, ByVal ItemLocalGrossTotalWithoutGST As Decimal, ByVal ItemLocalDiscountAmountWithGST As Decimal, ByVal ItemLocalDiscountAmountWithoutGST As Decimal, ByVal ItemLocalTotalPriceWithGST As Decimal, ByVal ItemLocalTotalPriceWithoutGST As Decimal, ByVal AccountNoItem As String, ByVal AccountNoGST As String, ByVal AccountDescItem As String, ByVal AccountDescGST As String, ByVal StockDescription1 As String, ByVal StockDescription2 As String, ByVal StockUOMRate As Decimal, ByVal StockBarcode As String, ByVal AcStockBrandID As String, ByVal AcStockCategoryID As String, ByVal AcStockGroupID As String, ByVal AcStockColorID As String, ByVal AcStockSizeID As String, ByVal AcStockUDGroup1ID As String, ByVal AcStockUDGroup2ID As String, ByVal AcStockUDGroup3ID As String, ByVal StockArticleNo As String, ByVal StockISBN As String, ByVal AcStockUOMIDBaseID As String, ByVal AcStockUOMDesc As String, ByVal AcStockUOMDescBase As String, ByVal AcStockBrandDesc As String, ByVal AcStockCategoryDesc As String, ByVal AcStockGroupDesc As String, ByVal AcStockColorDesc As String, ByVal AcStockSizeDesc As String, ByVal AcStockUDGroup1Desc As String, ByVal AcStockUDGroup2Desc As String, ByVal AcStockUDGroup3Desc As String, ByVal AcAccountJobID As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal StockIsSerialNumber As String, ByVal AcDocumentChannelID As String, ByVal AcDocumentMarketplaceChannelName As String, ByVal AcDocumentMarketPlaceOrderID As String, ByVal AcDocumentChannelStoreID As String, ByVal AcDocumentChannelOrderID As String, ByVal AcDocumentChannelOrderItemID As String, ByVal AcSalesmanID As String, ByVal AcSalesmanID02 As String, ByVal SalesmanCommissionAmount As Decimal, ByVal SalesmanCommissionAmount02 As Decimal, ByVal AcSalesmanName As String, ByVal AcSalesmanName02 As String, ByVal TaxType As String, ByVal AcTariffID As String, ByVal StockDimensionHeight As Decimal, ByVal StockDimensionWidth As Decimal, ByVal StockDimensionLength As Decimal, ByVal StockWeight As Decimal, ByVal AcStockUOMIDDimension As String, ByVal AcStockUOMIDWeight As String, ByVal StockExtraRemark1 As String, ByVal StockExtraRemark2 As String, ByVal StockExtraRemark3 As String, ByVal StockExtraRemark4 As String, ByVal AcEInvoiceItemClassificationID As String, ByVal EInvoiceItemDescription As String, ByVal EInvoiceItemUnitPrice As Decimal, ByVal AcEInvoiceItemTaxTypeID As String, ByVal EInvoiceItemTaxRate As Decimal, ByVal EInvoiceItemTaxAmount As Decimal, ByVal EInvoiceItemTaxExemptionDetails As String, ByVal EInvoiceItemAmountExemptedFromTax As Decimal, ByVal EInvoiceItemSubTotal As Decimal, ByVal EInvoiceItemTotalExcludingTax As Decimal, ByVal EInvoiceItemQuantity As Decimal, ByVal EInvoiceItemMeasurement As String, ByVal EInvoiceItemDiscountRate As Decimal, ByVal EInvoiceItemDiscountAmount As Decimal, ByVal EInvoiceItemFeeChargeRate As Decimal, ByVal EInvoiceItemFeeChargeAmount As Decimal, ByVal EInvoiceItemProductTariffCode As String, ByVal AcEInvoiceItemOriginCountryID As String, ByVal AcEInvoiceItemClassificationDesc As String, ByVal AcEInvoiceItemTaxTypeDesc As String, ByVal AcINCardPointExemptID As String, ByVal AcMRMeterTypeID As String, ByVal MRBillDateFrom As Date, ByVal MRBillDateTo As Date, ByVal MRLastMeter As Integer, ByVal MRNewMeter As Integer, ByVal StockIsMeterReading As String, ByVal StockVolume As Decimal, ByVal AcStockTypeID As String, ByVal AcWSMechanicID As String, ByVal AcWSMechanicName1 As String, ByVal AcWSMechanicID2 As String, ByVal AcWSMechanicName2 As String, ByVal PackageID As String, ByVal PackageSeq As Integer, ByVal MechanicCommissionAmount As Decimal, ByVal MechanicCommissionAmount2 As Decimal, ByVal StockIsBatchControl As String, ByVal StockIsAutoBOM As String, ByVal OpticalLensType As String, ByVal AcEInvoiceItemUnitTypeDesc As String, ByVal AcPeppolTransactionDID As String, ByVal AcPeppolTransactionMID As String, ByVal PeppolOriginalInvoiceNo As String, ByVal PeppolSellerItemName As String, ByVal PeppolSellerItemID As String, ByVal PeppolPurchaseOrderLineReference As String, ByVal EInvoiceItemTotalIncludingTax As Decimal, ByVal ItemRemarkDate1 As Date, ByVal ItemRemarkDate2 As Date, ByVal PeppolInvoiceID As String, ByVal LocationStockRemark As String) As AcCusInvoiceDRow
            Dim rowAcCusInvoiceDRow As AcCusInvoiceDRow = CType(Me.NewRow,AcCusInvoiceDRow)
            Dim columnValuesArray() As Object = New Object() {AcCusInvoiceDID, AcCusInvoiceMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTotalPrice, ItemCurrencyRate, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTotalPrice, ItemRemark1, ItemRemark2, ItemRemark3, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, StockIsSerialNumber, AcDocumentChannelID, AcDocumentMarketplaceChannelName, AcDocumentMarketPlaceOrderID, AcDocumentChannelStoreID, AcDocumentChannelOrderID, AcDocumentChannelOrderItemID, AcSalesmanID, AcSalesmanID02, SalesmanCommissionAmount, SalesmanCommissionAmount02, AcSalesmanName, AcSalesmanName02, TaxType, AcTariffID, StockDimensionHeight, StockDimensionWidth, StockDimensionLength, StockWeight, AcStockUOMIDDimension, AcStockUOMIDWeight, StockExtraRemark1, StockExtraRemark2, StockExtraRemark3, StockExtraRemark4, AcEInvoiceItemClassificationID, EInvoiceItemDescription, EInvoiceItemUnitPrice, AcEInvoiceItemTaxTypeID, EInvoiceItemTaxRate, EInvoiceItemTaxAmount, EInvoiceItemTaxExemptionDetails, EInvoiceItemAmountExemptedFromTax, EInvoiceItemSubTotal, EInvoiceItemTotalExcludingTax, EInvoiceItemQuantity, EInvoiceItemMeasurement, EInvoiceItemDiscountRate, EInvoiceItemDiscountAmount, EInvoiceItemFeeChargeRate, EInvoiceItemFeeChargeAmount, EInvoiceItemProductTariffCode, AcEInvoiceItemOriginCountryID, AcEInvoiceItemClassificationDesc, AcEInvoiceItemTaxTypeDesc, AcINCardPointExemptID, AcMRMeterTypeID, MRBillDateFrom, MRBillDateTo, MRLastMeter, MRNewMeter, StockIsMeterReading, StockVolume, AcStockTypeID, AcWSMechanicID, AcWSMechanicName1, AcWSMechanicID2, AcWSMechanicName2, PackageID, PackageSeq, MechanicCommissionAmount, MechanicCommissionAmount2, StockIsBatchControl, StockIsAutoBOM, OpticalLensType, AcEInvoiceItemUnitTypeDesc, AcPeppolTransactionDID, AcPeppolTransactionMID, PeppolOriginalInvoiceNo, PeppolSellerItemName, PeppolSellerItemID, PeppolPurchaseOrderLineReference, EInvoiceItemTotalIncludingTax, ItemRemarkDate1, ItemRemarkDate2, PeppolInvoiceID, LocationStockRemark}
            rowAcCusInvoiceDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusInvoiceDRow)
            Return rowAcCusInvoiceDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusInvoiceDID(ByVal AcCusInvoiceDID As String) As AcCusInvoiceDRow
            Return CType(Me.Rows.Find(New Object() {AcCusInvoiceDID}),AcCusInvoiceDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusInvoiceDDataTable = CType(MyBase.Clone,AcCusInvoiceDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusInvoiceDDataTable()
        End Function
        
    End Class
    
End Class

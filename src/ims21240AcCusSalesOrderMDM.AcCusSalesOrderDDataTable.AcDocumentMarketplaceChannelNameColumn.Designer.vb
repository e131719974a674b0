Partial Public Class ims21240AcCusSalesOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusSalesOrderDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusSalesOrderDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDocumentMarketplaceChannelNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDocumentMarketplaceChannelName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDocumentMarketplaceOrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDocumentMarketplaceOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSMechanicIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSMechanicID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MechanicCommissionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMechanicCommissionAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSMechanicID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSMechanicID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MechanicCommissionAmount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMechanicCommissionAmount2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PackageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSMechanicName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSMechanicName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSMechanicName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSMechanicName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PackageSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsBatchControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsBatchControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockIsAutoBOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockIsAutoBOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OpticalLensTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpticalLensType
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusSalesOrderDRow
            Get
                Return CType(Me.Rows(index),AcCusSalesOrderDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusSalesOrderDRow(ByVal row As AcCusSalesOrderDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusSalesOrderDRow( _
                    ByVal AcCusSalesOrderDID As String,  _
                    ByVal AcCusSalesOrderMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal ItemUnitPrice As Decimal,  _
                    ByVal ItemQuantity As Decimal,  _
                    ByVal ItemGrossTotal As Decimal,  _
                    ByVal ItemDiscountType As String,  _
                    ByVal ItemDiscountAmount As Decimal,  _
                    ByVal ItemTotalPrice As Decimal,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemLocalGrossTotal As Decimal,  _
                    ByVal ItemLocalDiscountAmount As Decimal,  _
                    ByVal ItemLocalTotalPrice As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcTaxID As String,  _
                    ByVal ItemIsGSTInclusive As String,  _
                    ByVal ItemIsCapitalGoods As String,  _
                    ByVal ItemGSTPercent As Decimal,  _
                    ByVal ItemUnitPriceInput As Decimal,  _
                    ByVal ItemUnitPriceWithGST As Decimal,  _
                    ByVal ItemUnitPriceWithoutGST As Decimal,  _
                    ByVal ItemGrossTotalWithGST As Decimal,  _
                    ByVal ItemGrossTotalWithoutGST As Decimal,  _
                    ByVal ItemDiscountAmountWithGST As Decimal,  _
                    ByVal ItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemTotalPriceWithGST As Decimal,  _
                    ByVal ItemTotalPriceWithoutGST As Decimal,  _
                    ByVal ItemGSTAmount As Decimal,  _
                    ByVal ItemLocalGSTAmount As Decimal,  _
                    ByVal ItemLocalGrossTotalWithGST As Decimal,  _
                    ByVal ItemLocalGrossTotalWithoutGST As Decimal,  _
                    ByVal ItemLocalDiscountAmountWithGST As Decimal,  _
                    ByVal ItemLocalDiscountAmountWithoutGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithoutGST As Decimal,  _
                    ByVal AccountNoItem As String,  _
                    ByVal AccountNoGST As String,  _
                    ByVal AccountDescItem As String,  _
                    ByVal AccountDescGST As String,  _
                    ByVal StockDescription1 As String,  _
                    ByVal StockDescription2 As String,  _
                    ByVal StockUOMRate As Decimal,  _
                    ByVal StockBarcode As String,  _
                    ByVal AcStockBrandID As String,  _
                    ByVal AcStockCategoryID As String,  _
                    ByVal AcStockGroupID As String,  _
                    ByVal AcStockColorID As String,  _
                    ByVal AcStockSizeID As String,  _
                    ByVal AcStockUDGroup1ID As String,  _
                    ByVal AcStockUDGroup2ID As String,  _
                    ByVal AcStockUDGroup3ID As String,  _
                    ByVal StockArticleNo As String,  _
                    ByVal StockISBN As String,  _
                    ByVal AcStockUOMIDBaseID As String,  _
                    ByVal AcStockUOMDesc As String,  _
                    ByVal AcStockUOMDescBase As String,  _
                    ByVal AcStockBrandDesc As String,  _
                    ByVal AcStockCategoryDesc As String,  _
                    ByVal AcStockGroupDesc As String,  _
                    ByVal AcStockColorDesc As String,  _
                    ByVal AcStockSizeDesc As String,  _
                    ByVal AcStockUDGroup1Desc As String,  _
                    ByVal AcStockUDGroup2Desc As String,  _
                    ByVal AcStockUDGroup3Desc As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal StockIsSerialNumber As String,  _
                    ByVal AcDocumentChannelID As String,  _
                    ByVal AcDocumentChannelStoreID As String,  _
                    ByVal AcDocumentChannelOrderID As String,  _
                    ByVal AcDocumentChannelOrderItemID As String,  _
                    ByVal TaxType As String,  _
                    ByVal AcTariffID As String,  _
                    ByVal StockDimensionHeight As Decimal,  _
                    ByVal StockDimensionWidth As Decimal,  _
                    ByVal StockDimensionLength As Decimal,  _
                    ByVal StockWeight As Decimal,  _
                    ByVal AcStockUOMIDDimension As String,  _
                    ByVal AcStockUOMIDWeight As String,  _
                    ByVal StockExtraRemark1 As String,  _
                    ByVal StockExtraRemark2 As String,  _
                    ByVal StockExtraRemark3 As String,  _
                    ByVal StockExtraRemark4 As String,  _
                    ByVal AcDocumentMarketplaceChannelName As String,  _
                    ByVal AcDocumentMarketplaceOrderID As String,  _
                    ByVal AcWSMechanicID As String,  _
                    ByVal MechanicCommissionAmount As Decimal,  _
                    ByVal AcWSMechanicID2 As String,  _
                    ByVal MechanicCommissionAmount2 As Decimal,  _
                    ByVal PackageID As String,  _
                    ByVal AcWSMechanicName1 As String,  _
                    ByVal AcWSMechanicName2 As String,  _
                    ByVal PackageSeq As Integer,  _
                    ByVal StockIsBatchControl As String,  _
                    ByVal StockIsAutoBOM As String,  _
                    ByVal OpticalLensType As String,  _
                    ByVal ItemRemarkDate1 As Date,  _
                    ByVal ItemRemarkDate2 As Date) As AcCusSalesOrderDRow
            Dim rowAcCusSalesOrderDRow As AcCusSalesOrderDRow = CType(Me.NewRow,AcCusSalesOrderDRow)
            Dim columnValuesArray() As Object = New Object() {AcCusSalesOrderDID, AcCusSalesOrderMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemUnitPrice, ItemQuantity, ItemGrossTotal, ItemDiscountType, ItemDiscountAmount, ItemTotalPrice, ItemCurrencyRate, ItemLocalGrossTotal, ItemLocalDiscountAmount, ItemLocalTotalPrice, ItemRemark1, ItemRemark2, ItemRemark3, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcTaxID, ItemIsGSTInclusive, ItemIsCapitalGoods, ItemGSTPercent, ItemUnitPriceInput, ItemUnitPriceWithGST, ItemUnitPriceWithoutGST, ItemGrossTotalWithGST, ItemGrossTotalWithoutGST, ItemDiscountAmountWithGST, ItemDiscountAmountWithoutGST, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalGrossTotalWithGST, ItemLocalGrossTotalWithoutGST, ItemLocalDiscountAmountWithGST, ItemLocalDiscountAmountWithoutGST, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, AccountDescItem, AccountDescGST, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, StockIsSerialNumber, AcDocumentChannelID, AcDocumentChannelStoreID, AcDocumentChannelOrderID, AcDocumentChannelOrderItemID, TaxType, AcTariffID, StockDimensionHeight, StockDimensionWidth, StockDimensionLength, StockWeight, AcStockUOMIDDimension, AcStockUOMIDWeight, StockExtraRemark1, StockExtraRemark2, StockExtraRemark3, StockExtraRemark4, AcDocumentMarketplaceChannelName, AcDocumentMarketplaceOrderID, AcWSMechanicID, MechanicCommissionAmount, AcWSMechanicID2, MechanicCommissionAmount2, PackageID, AcWSMechanicName1, AcWSMechanicName2, PackageSeq, StockIsBatchControl, StockIsAutoBOM, OpticalLensType, ItemRemarkDate1, ItemRemarkDate2}
            rowAcCusSalesOrderDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusSalesOrderDRow)
            Return rowAcCusSalesOrderDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusSalesOrderDID(ByVal AcCusSalesOrderDID As String) As AcCusSalesOrderDRow
            Return CType(Me.Rows.Find(New Object() {AcCusSalesOrderDID}),AcCusSalesOrderDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusSalesOrderDDataTable = CType(MyBase.Clone,AcCusSalesOrderDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusSalesOrderDDataTable()
        End Function
        
    End Class
    
End Class

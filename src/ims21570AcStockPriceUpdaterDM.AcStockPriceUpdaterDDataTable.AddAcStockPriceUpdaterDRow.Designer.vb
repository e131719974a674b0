Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockPriceUpdaterDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceUpdaterDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockPriceUpdaterDRow( _
                    ByVal AcStockPriceUpdaterDID As String,  _
                    ByVal AcStockPriceUpdaterMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal OldStockPrice1 As Decimal,  _
                    ByVal OldStockPrice2 As Decimal,  _
                    ByVal OldStockPrice3 As Decimal,  _
                    ByVal OldStockPrice4 As Decimal,  _
                    ByVal OldStockPrice5 As Decimal,  _
                    ByVal NewStockPrice1 As Decimal,  _
                    ByVal NewStockPrice2 As Decimal,  _
                    ByVal NewStockPrice3 As Decimal,  _
                    ByVal NewStockPrice4 As Decimal,  _
                    ByVal NewStockPrice5 As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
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
                    ByVal OldStockIsGSTInclusive As String,  _
                    ByVal OldStockPrice2IsGSTInclusive As String,  _
                    ByVal OldStockPrice3IsGSTInclusive As String,  _
                    ByVal OldStockPrice4IsGSTInclusive As String,  _
                    ByVal OldStockPrice5IsGSTInclusive As String,  _
                    ByVal NewStockIsGSTInclusive As String,  _
                    ByVal NewStockPrice2IsGSTInclusive As String,  _
                    ByVal NewStockPrice3IsGSTInclusive As String,  _
                    ByVal NewStockPrice4IsGSTInclusive As String,  _
                    ByVal NewStockPrice5IsGSTInclusive As String,  _
                    ByVal OldTaxIDSupply As String,  _
                    ByVal OldTaxIDPurchase As String,  _
                    ByVal NewTaxIDSupply As String,  _
                    ByVal NewTaxIDPurchase As String,  _
                    ByVal OldTaxIDSupplySST As String,  _
                    ByVal OldTaxIDPurchaseSST As String,  _
                    ByVal NewTaxIDSupplySST As String,  _
                    ByVal NewTaxIDPurchaseSST As String,  _
                    ByVal OldPriceSellAlertLevelMinValue As Decimal,  _
                    ByVal NewPriceSellAlertLevelMinValue As Decimal,  _
                    ByVal OldPriceSellAlertLevelMaxValue As Decimal,  _
                    ByVal NewPriceSellAlertLevelMaxValue As Decimal) As AcStockPriceUpdaterDRow
            Dim rowAcStockPriceUpdaterDRow As AcStockPriceUpdaterDRow = CType(Me.NewRow,AcStockPriceUpdaterDRow)
            Dim columnValuesArray() As Object = New Object() {AcStockPriceUpdaterDID, AcStockPriceUpdaterMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, OldStockPrice1, OldStockPrice2, OldStockPrice3, OldStockPrice4, OldStockPrice5, NewStockPrice1, NewStockPrice2, NewStockPrice3, NewStockPrice4, NewStockPrice5, ItemRemark1, ItemRemark2, ItemRemark3, CreateBy, CreateDate, EditBy, EditDate, Stamp, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, OldStockIsGSTInclusive, OldStockPrice2IsGSTInclusive, OldStockPrice3IsGSTInclusive, OldStockPrice4IsGSTInclusive, OldStockPrice5IsGSTInclusive, NewStockIsGSTInclusive, NewStockPrice2IsGSTInclusive, NewStockPrice3IsGSTInclusive, NewStockPrice4IsGSTInclusive, NewStockPrice5IsGSTInclusive, OldTaxIDSupply, OldTaxIDPurchase, NewTaxIDSupply, NewTaxIDPurchase, OldTaxIDSupplySST, OldTaxIDPurchaseSST, NewTaxIDSupplySST, NewTaxIDPurchaseSST, OldPriceSellAlertLevelMinValue, NewPriceSellAlertLevelMinValue, OldPriceSellAlertLevelMaxValue, NewPriceSellAlertLevelMaxValue}
            rowAcStockPriceUpdaterDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockPriceUpdaterDRow)
            Return rowAcStockPriceUpdaterDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockPriceUpdaterDID(ByVal AcStockPriceUpdaterDID As String) As AcStockPriceUpdaterDRow
            Return CType(Me.Rows.Find(New Object() {AcStockPriceUpdaterDID}),AcStockPriceUpdaterDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockPriceUpdaterDDataTable = CType(MyBase.Clone,AcStockPriceUpdaterDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockPriceUpdaterDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockPriceUpdaterDID = MyBase.Columns("AcStockPriceUpdaterDID")
            Me.columnAcStockPriceUpdaterMID = MyBase.Columns("AcStockPriceUpdaterMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnOldStockPrice1 = MyBase.Columns("OldStockPrice1")
            Me.columnOldStockPrice2 = MyBase.Columns("OldStockPrice2")
            Me.columnOldStockPrice3 = MyBase.Columns("OldStockPrice3")
            Me.columnOldStockPrice4 = MyBase.Columns("OldStockPrice4")
            Me.columnOldStockPrice5 = MyBase.Columns("OldStockPrice5")
            Me.columnNewStockPrice1 = MyBase.Columns("NewStockPrice1")
            Me.columnNewStockPrice2 = MyBase.Columns("NewStockPrice2")
            Me.columnNewStockPrice3 = MyBase.Columns("NewStockPrice3")
            Me.columnNewStockPrice4 = MyBase.Columns("NewStockPrice4")
            Me.columnNewStockPrice5 = MyBase.Columns("NewStockPrice5")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnStockDescription2 = MyBase.Columns("StockDescription2")
            Me.columnStockUOMRate = MyBase.Columns("StockUOMRate")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnAcStockBrandID = MyBase.Columns("AcStockBrandID")
            Me.columnAcStockCategoryID = MyBase.Columns("AcStockCategoryID")
            Me.columnAcStockGroupID = MyBase.Columns("AcStockGroupID")
            Me.columnAcStockColorID = MyBase.Columns("AcStockColorID")
            Me.columnAcStockSizeID = MyBase.Columns("AcStockSizeID")
            Me.columnAcStockUDGroup1ID = MyBase.Columns("AcStockUDGroup1ID")
            Me.columnAcStockUDGroup2ID = MyBase.Columns("AcStockUDGroup2ID")
            Me.columnAcStockUDGroup3ID = MyBase.Columns("AcStockUDGroup3ID")
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
            Me.columnStockISBN = MyBase.Columns("StockISBN")
            Me.columnAcStockUOMIDBaseID = MyBase.Columns("AcStockUOMIDBaseID")
            Me.columnAcStockUOMDesc = MyBase.Columns("AcStockUOMDesc")
            Me.columnAcStockUOMDescBase = MyBase.Columns("AcStockUOMDescBase")
            Me.columnAcStockBrandDesc = MyBase.Columns("AcStockBrandDesc")
            Me.columnAcStockCategoryDesc = MyBase.Columns("AcStockCategoryDesc")
            Me.columnAcStockGroupDesc = MyBase.Columns("AcStockGroupDesc")
            Me.columnAcStockColorDesc = MyBase.Columns("AcStockColorDesc")
            Me.columnAcStockSizeDesc = MyBase.Columns("AcStockSizeDesc")
            Me.columnAcStockUDGroup1Desc = MyBase.Columns("AcStockUDGroup1Desc")
            Me.columnAcStockUDGroup2Desc = MyBase.Columns("AcStockUDGroup2Desc")
            Me.columnAcStockUDGroup3Desc = MyBase.Columns("AcStockUDGroup3Desc")
            Me.columnOldStockIsGSTInclusive = MyBase.Columns("OldStockIsGSTInclusive")
            Me.columnOldStockPrice2IsGSTInclusive = MyBase.Columns("OldStockPrice2IsGSTInclusive")
            Me.columnOldStockPrice3IsGSTInclusive = MyBase.Columns("OldStockPrice3IsGSTInclusive")
            Me.columnOldStockPrice4IsGSTInclusive = MyBase.Columns("OldStockPrice4IsGSTInclusive")
            Me.columnOldStockPrice5IsGSTInclusive = MyBase.Columns("OldStockPrice5IsGSTInclusive")
            Me.columnNewStockIsGSTInclusive = MyBase.Columns("NewStockIsGSTInclusive")
            Me.columnNewStockPrice2IsGSTInclusive = MyBase.Columns("NewStockPrice2IsGSTInclusive")
            Me.columnNewStockPrice3IsGSTInclusive = MyBase.Columns("NewStockPrice3IsGSTInclusive")
            Me.columnNewStockPrice4IsGSTInclusive = MyBase.Columns("NewStockPrice4IsGSTInclusive")
            Me.columnNewStockPrice5IsGSTInclusive = MyBase.Columns("NewStockPrice5IsGSTInclusive")
            Me.columnOldTaxIDSupply = MyBase.Columns("OldTaxIDSupply")
            Me.columnOldTaxIDPurchase = MyBase.Columns("OldTaxIDPurchase")
            Me.columnNewTaxIDSupply = MyBase.Columns("NewTaxIDSupply")
            Me.columnNewTaxIDPurchase = MyBase.Columns("NewTaxIDPurchase")
            Me.columnOldTaxIDSupplySST = MyBase.Columns("OldTaxIDSupplySST")
            Me.columnOldTaxIDPurchaseSST = MyBase.Columns("OldTaxIDPurchaseSST")
            Me.columnNewTaxIDSupplySST = MyBase.Columns("NewTaxIDSupplySST")
            Me.columnNewTaxIDPurchaseSST = MyBase.Columns("NewTaxIDPurchaseSST")
            Me.columnOldPriceSellAlertLevelMinValue = MyBase.Columns("OldPriceSellAlertLevelMinValue")
            Me.columnNewPriceSellAlertLevelMinValue = MyBase.Columns("NewPriceSellAlertLevelMinValue")
            Me.columnOldPriceSellAlertLevelMaxValue = MyBase.Columns("OldPriceSellAlertLevelMaxValue")
            Me.columnNewPriceSellAlertLevelMaxValue = MyBase.Columns("NewPriceSellAlertLevelMaxValue")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockPriceUpdaterMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceUpdaterMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockPriceUpdaterMRow(ByVal row As AcStockPriceUpdaterMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockPriceUpdaterMRow( _
                    ByVal AcStockPriceUpdaterMID As String,  _
                    ByVal DefaultAcCompanyID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal PriceUpdateFilterSQL As String,  _
                    ByVal PriceUpdateMethod As String,  _
                    ByVal DefaultProfitMargin As Decimal,  _
                    ByVal PriceUpdateFactor As Decimal,  _
                    ByVal IsUpdateToPrice1 As String,  _
                    ByVal IsUpdateToPrice2 As String,  _
                    ByVal IsUpdateToPrice3 As String,  _
                    ByVal IsUpdateToPrice4 As String,  _
                    ByVal IsUpdateToPrice5 As String,  _
                    ByVal IsUpdateToPosPrice As String,  _
                    ByVal PriceCodeForPosPrice As String,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal StockListLastGenerateBy As String,  _
                    ByVal StockListLastGenerateDate As Date,  _
                    ByVal StockPriceLastProcessBy As String,  _
                    ByVal StockPriceLastProcessDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsUpdateToAllLocation As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal GSTPriceMethod As String,  _
                    ByVal GSTPrice2Method As String,  _
                    ByVal GSTPrice3Method As String,  _
                    ByVal GSTPrice4Method As String,  _
                    ByVal GSTPrice5Method As String,  _
                    ByVal IsUpdateGSTPriceMethod As String,  _
                    ByVal IsUpdateGSTPrice2Method As String,  _
                    ByVal IsUpdateGSTPrice3Method As String,  _
                    ByVal IsUpdateGSTPrice4Method As String,  _
                    ByVal IsUpdateGSTPrice5Method As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal IsUpdateToTaxIDSupply As String,  _
                    ByVal IsUpdateToTaxIDPurchase As String,  _
                    ByVal DefaultSupplyTaxCode As String,  _
                    ByVal DefaultPurchaseTaxCode As String,  _
                    ByVal RoundingMethod As String,  _
                    ByVal RoundingDecimalPlace As Integer,  _
                    ByVal IsUpdateToTaxIDSupplySST As String,  _
                    ByVal IsUpdateToTaxIDPurchaseSST As String,  _
                    ByVal DefaultSupplyTaxCodeSST As String,  _
                    ByVal DefaultPurchaseTaxCodeSST As String,  _
                    ByVal IsUpdateToPriceSellAlertLevelMinValue As String,  _
                    ByVal IsUpdateToPriceSellAlertLevelMaxValue As String) As AcStockPriceUpdaterMRow
            Dim rowAcStockPriceUpdaterMRow As AcStockPriceUpdaterMRow = CType(Me.NewRow,AcStockPriceUpdaterMRow)
            Dim columnValuesArray() As Object = New Object() {AcStockPriceUpdaterMID, DefaultAcCompanyID, DocumentDate, PriceUpdateFilterSQL, PriceUpdateMethod, DefaultProfitMargin, PriceUpdateFactor, IsUpdateToPrice1, IsUpdateToPrice2, IsUpdateToPrice3, IsUpdateToPrice4, IsUpdateToPrice5, IsUpdateToPosPrice, PriceCodeForPosPrice, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, StockListLastGenerateBy, StockListLastGenerateDate, StockPriceLastProcessBy, StockPriceLastProcessDate, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, IsUpdateToAllLocation, AcLocationID, GSTPriceMethod, GSTPrice2Method, GSTPrice3Method, GSTPrice4Method, GSTPrice5Method, IsUpdateGSTPriceMethod, IsUpdateGSTPrice2Method, IsUpdateGSTPrice3Method, IsUpdateGSTPrice4Method, IsUpdateGSTPrice5Method, AcLocationDesc, IsUpdateToTaxIDSupply, IsUpdateToTaxIDPurchase, DefaultSupplyTaxCode, DefaultPurchaseTaxCode, RoundingMethod, RoundingDecimalPlace, IsUpdateToTaxIDSupplySST, IsUpdateToTaxIDPurchaseSST, DefaultSupplyTaxCodeSST, DefaultPurchaseTaxCodeSST, IsUpdateToPriceSellAlertLevelMinValue, IsUpdateToPriceSellAlertLevelMaxValue}
            rowAcStockPriceUpdaterMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockPriceUpdaterMRow)
            Return rowAcStockPriceUpdaterMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockPriceUpdaterMID(ByVal AcStockPriceUpdaterMID As String) As AcStockPriceUpdaterMRow
            Return CType(Me.Rows.Find(New Object() {AcStockPriceUpdaterMID}),AcStockPriceUpdaterMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockPriceUpdaterMDataTable = CType(MyBase.Clone,AcStockPriceUpdaterMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockPriceUpdaterMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockPriceUpdaterMID = MyBase.Columns("AcStockPriceUpdaterMID")
            Me.columnDefaultAcCompanyID = MyBase.Columns("DefaultAcCompanyID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnPriceUpdateFilterSQL = MyBase.Columns("PriceUpdateFilterSQL")
            Me.columnPriceUpdateMethod = MyBase.Columns("PriceUpdateMethod")
            Me.columnDefaultProfitMargin = MyBase.Columns("DefaultProfitMargin")
            Me.columnPriceUpdateFactor = MyBase.Columns("PriceUpdateFactor")
            Me.columnIsUpdateToPrice1 = MyBase.Columns("IsUpdateToPrice1")
            Me.columnIsUpdateToPrice2 = MyBase.Columns("IsUpdateToPrice2")
            Me.columnIsUpdateToPrice3 = MyBase.Columns("IsUpdateToPrice3")
            Me.columnIsUpdateToPrice4 = MyBase.Columns("IsUpdateToPrice4")
            Me.columnIsUpdateToPrice5 = MyBase.Columns("IsUpdateToPrice5")
            Me.columnIsUpdateToPosPrice = MyBase.Columns("IsUpdateToPosPrice")
            Me.columnPriceCodeForPosPrice = MyBase.Columns("PriceCodeForPosPrice")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnStockListLastGenerateBy = MyBase.Columns("StockListLastGenerateBy")
            Me.columnStockListLastGenerateDate = MyBase.Columns("StockListLastGenerateDate")
            Me.columnStockPriceLastProcessBy = MyBase.Columns("StockPriceLastProcessBy")
            Me.columnStockPriceLastProcessDate = MyBase.Columns("StockPriceLastProcessDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnIsUpdateToAllLocation = MyBase.Columns("IsUpdateToAllLocation")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnGSTPriceMethod = MyBase.Columns("GSTPriceMethod")
            Me.columnGSTPrice2Method = MyBase.Columns("GSTPrice2Method")
            Me.columnGSTPrice3Method = MyBase.Columns("GSTPrice3Method")
            Me.columnGSTPrice4Method = MyBase.Columns("GSTPrice4Method")
            Me.columnGSTPrice5Method = MyBase.Columns("GSTPrice5Method")
            Me.columnIsUpdateGSTPriceMethod = MyBase.Columns("IsUpdateGSTPriceMethod")
            Me.columnIsUpdateGSTPrice2Method = MyBase.Columns("IsUpdateGSTPrice2Method")
            Me.columnIsUpdateGSTPrice3Method = MyBase.Columns("IsUpdateGSTPrice3Method")
            Me.columnIsUpdateGSTPrice4Method = MyBase.Columns("IsUpdateGSTPrice4Method")
            Me.columnIsUpdateGSTPrice5Method = MyBase.Columns("IsUpdateGSTPrice5Method")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnIsUpdateToTaxIDSupply = MyBase.Columns("IsUpdateToTaxIDSupply")
            Me.columnIsUpdateToTaxIDPurchase = MyBase.Columns("IsUpdateToTaxIDPurchase")
            Me.columnDefaultSupplyTaxCode = MyBase.Columns("DefaultSupplyTaxCode")
            Me.columnDefaultPurchaseTaxCode = MyBase.Columns("DefaultPurchaseTaxCode")
            Me.columnRoundingMethod = MyBase.Columns("RoundingMethod")
            Me.columnRoundingDecimalPlace = MyBase.Columns("RoundingDecimalPlace")
            Me.columnIsUpdateToTaxIDSupplySST = MyBase.Columns("IsUpdateToTaxIDSupplySST")
            Me.columnIsUpdateToTaxIDPurchaseSST = MyBase.Columns("IsUpdateToTaxIDPurchaseSST")
            Me.columnDefaultSupplyTaxCodeSST = MyBase.Columns("DefaultSupplyTaxCodeSST")
            Me.columnDefaultPurchaseTaxCodeSST = MyBase.Columns("DefaultPurchaseTaxCodeSST")
            Me.columnIsUpdateToPriceSellAlertLevelMinValue = MyBase.Columns("IsUpdateToPriceSellAlertLevelMinValue")
            Me.columnIsUpdateToPriceSellAlertLevelMaxValue = MyBase.Columns("IsUpdateToPriceSellAlertLevelMaxValue")
        End Sub
        
    End Class
    
End Class

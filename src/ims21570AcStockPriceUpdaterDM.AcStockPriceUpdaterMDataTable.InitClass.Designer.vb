Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockPriceUpdaterMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceUpdaterMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockPriceUpdaterMID = New Global.System.Data.DataColumn("AcStockPriceUpdaterMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceUpdaterMID)
            Me.columnDefaultAcCompanyID = New Global.System.Data.DataColumn("DefaultAcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultAcCompanyID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnPriceUpdateFilterSQL = New Global.System.Data.DataColumn("PriceUpdateFilterSQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceUpdateFilterSQL)
            Me.columnPriceUpdateMethod = New Global.System.Data.DataColumn("PriceUpdateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceUpdateMethod)
            Me.columnDefaultProfitMargin = New Global.System.Data.DataColumn("DefaultProfitMargin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultProfitMargin)
            Me.columnPriceUpdateFactor = New Global.System.Data.DataColumn("PriceUpdateFactor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceUpdateFactor)
            Me.columnIsUpdateToPrice1 = New Global.System.Data.DataColumn("IsUpdateToPrice1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPrice1)
            Me.columnIsUpdateToPrice2 = New Global.System.Data.DataColumn("IsUpdateToPrice2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPrice2)
            Me.columnIsUpdateToPrice3 = New Global.System.Data.DataColumn("IsUpdateToPrice3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPrice3)
            Me.columnIsUpdateToPrice4 = New Global.System.Data.DataColumn("IsUpdateToPrice4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPrice4)
            Me.columnIsUpdateToPrice5 = New Global.System.Data.DataColumn("IsUpdateToPrice5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPrice5)
            Me.columnIsUpdateToPosPrice = New Global.System.Data.DataColumn("IsUpdateToPosPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPosPrice)
            Me.columnPriceCodeForPosPrice = New Global.System.Data.DataColumn("PriceCodeForPosPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCodeForPosPrice)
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
            Me.columnStockListLastGenerateBy = New Global.System.Data.DataColumn("StockListLastGenerateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockListLastGenerateBy)
            Me.columnStockListLastGenerateDate = New Global.System.Data.DataColumn("StockListLastGenerateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockListLastGenerateDate)
            Me.columnStockPriceLastProcessBy = New Global.System.Data.DataColumn("StockPriceLastProcessBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPriceLastProcessBy)
            Me.columnStockPriceLastProcessDate = New Global.System.Data.DataColumn("StockPriceLastProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPriceLastProcessDate)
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
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnIsUpdateToAllLocation = New Global.System.Data.DataColumn("IsUpdateToAllLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToAllLocation)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnGSTPriceMethod = New Global.System.Data.DataColumn("GSTPriceMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPriceMethod)
            Me.columnGSTPrice2Method = New Global.System.Data.DataColumn("GSTPrice2Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPrice2Method)
            Me.columnGSTPrice3Method = New Global.System.Data.DataColumn("GSTPrice3Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPrice3Method)
            Me.columnGSTPrice4Method = New Global.System.Data.DataColumn("GSTPrice4Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPrice4Method)
            Me.columnGSTPrice5Method = New Global.System.Data.DataColumn("GSTPrice5Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPrice5Method)
            Me.columnIsUpdateGSTPriceMethod = New Global.System.Data.DataColumn("IsUpdateGSTPriceMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateGSTPriceMethod)
            Me.columnIsUpdateGSTPrice2Method = New Global.System.Data.DataColumn("IsUpdateGSTPrice2Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateGSTPrice2Method)
            Me.columnIsUpdateGSTPrice3Method = New Global.System.Data.DataColumn("IsUpdateGSTPrice3Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateGSTPrice3Method)
            Me.columnIsUpdateGSTPrice4Method = New Global.System.Data.DataColumn("IsUpdateGSTPrice4Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateGSTPrice4Method)
            Me.columnIsUpdateGSTPrice5Method = New Global.System.Data.DataColumn("IsUpdateGSTPrice5Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateGSTPrice5Method)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnIsUpdateToTaxIDSupply = New Global.System.Data.DataColumn("IsUpdateToTaxIDSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToTaxIDSupply)
            Me.columnIsUpdateToTaxIDPurchase = New Global.System.Data.DataColumn("IsUpdateToTaxIDPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToTaxIDPurchase)
            Me.columnDefaultSupplyTaxCode = New Global.System.Data.DataColumn("DefaultSupplyTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSupplyTaxCode)
            Me.columnDefaultPurchaseTaxCode = New Global.System.Data.DataColumn("DefaultPurchaseTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPurchaseTaxCode)
            Me.columnRoundingMethod = New Global.System.Data.DataColumn("RoundingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingMethod)
            Me.columnRoundingDecimalPlace = New Global.System.Data.DataColumn("RoundingDecimalPlace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingDecimalPlace)
            Me.columnIsUpdateToTaxIDSupplySST = New Global.System.Data.DataColumn("IsUpdateToTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToTaxIDSupplySST)
            Me.columnIsUpdateToTaxIDPurchaseSST = New Global.System.Data.DataColumn("IsUpdateToTaxIDPurchaseSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToTaxIDPurchaseSST)
            Me.columnDefaultSupplyTaxCodeSST = New Global.System.Data.DataColumn("DefaultSupplyTaxCodeSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSupplyTaxCodeSST)
            Me.columnDefaultPurchaseTaxCodeSST = New Global.System.Data.DataColumn("DefaultPurchaseTaxCodeSST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPurchaseTaxCodeSST)
            Me.columnIsUpdateToPriceSellAlertLevelMinValue = New Global.System.Data.DataColumn("IsUpdateToPriceSellAlertLevelMinValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPriceSellAlertLevelMinValue)
            Me.columnIsUpdateToPriceSellAlertLevelMaxValue = New Global.System.Data.DataColumn("IsUpdateToPriceSellAlertLevelMaxValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateToPriceSellAlertLevelMaxValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockPriceUpdaterM", New Global.System.Data.DataColumn() {Me.columnAcStockPriceUpdaterMID}, true))
            Me.columnAcStockPriceUpdaterMID.AllowDBNull = false
            Me.columnAcStockPriceUpdaterMID.Unique = true
            Me.columnAcStockPriceUpdaterMID.Caption = "Document Number"
            Me.columnAcStockPriceUpdaterMID.MaxLength = 20
            Me.columnDefaultAcCompanyID.AllowDBNull = false
            Me.columnDefaultAcCompanyID.Caption = "Company ID"
            Me.columnDefaultAcCompanyID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnPriceUpdateFilterSQL.AllowDBNull = false
            Me.columnPriceUpdateFilterSQL.Caption = "Filter Criteria"
            Me.columnPriceUpdateMethod.AllowDBNull = false
            Me.columnPriceUpdateMethod.Caption = "Price Update Method"
            Me.columnPriceUpdateMethod.MaxLength = 20
            Me.columnDefaultProfitMargin.AllowDBNull = false
            Me.columnDefaultProfitMargin.Caption = "Default Profit Margin"
            Me.columnPriceUpdateFactor.AllowDBNull = false
            Me.columnPriceUpdateFactor.Caption = "Price Update Factor"
            Me.columnIsUpdateToPrice1.AllowDBNull = false
            Me.columnIsUpdateToPrice1.Caption = "Is Update To Price 1"
            Me.columnIsUpdateToPrice1.MaxLength = 1
            Me.columnIsUpdateToPrice2.AllowDBNull = false
            Me.columnIsUpdateToPrice2.Caption = "Is Update To Price 2"
            Me.columnIsUpdateToPrice2.MaxLength = 1
            Me.columnIsUpdateToPrice3.AllowDBNull = false
            Me.columnIsUpdateToPrice3.Caption = "Is Update To Price 3"
            Me.columnIsUpdateToPrice3.MaxLength = 1
            Me.columnIsUpdateToPrice4.AllowDBNull = false
            Me.columnIsUpdateToPrice4.Caption = "Is Update To Price 4"
            Me.columnIsUpdateToPrice4.MaxLength = 1
            Me.columnIsUpdateToPrice5.AllowDBNull = false
            Me.columnIsUpdateToPrice5.Caption = "Is Update To Price 5"
            Me.columnIsUpdateToPrice5.MaxLength = 1
            Me.columnIsUpdateToPosPrice.AllowDBNull = false
            Me.columnIsUpdateToPosPrice.Caption = "Is Update To Pos Price"
            Me.columnIsUpdateToPosPrice.MaxLength = 1
            Me.columnPriceCodeForPosPrice.AllowDBNull = false
            Me.columnPriceCodeForPosPrice.Caption = "Price Code For Pos Price"
            Me.columnPriceCodeForPosPrice.MaxLength = 1
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 20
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
            Me.columnStockListLastGenerateBy.AllowDBNull = false
            Me.columnStockListLastGenerateBy.Caption = "Stock List Last Generate By"
            Me.columnStockListLastGenerateBy.MaxLength = 20
            Me.columnStockListLastGenerateDate.AllowDBNull = false
            Me.columnStockListLastGenerateDate.Caption = "Stock List Last Generate Date"
            Me.columnStockPriceLastProcessBy.AllowDBNull = false
            Me.columnStockPriceLastProcessBy.Caption = "Price Update Last Process By"
            Me.columnStockPriceLastProcessBy.MaxLength = 20
            Me.columnStockPriceLastProcessDate.AllowDBNull = false
            Me.columnStockPriceLastProcessDate.Caption = "Price Update Last Process Date"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnIsUpdateToAllLocation.AllowDBNull = false
            Me.columnIsUpdateToAllLocation.Caption = "Is Update to All Locations"
            Me.columnIsUpdateToAllLocation.MaxLength = 1
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnGSTPriceMethod.AllowDBNull = false
            Me.columnGSTPriceMethod.Caption = "Tax Price 1 Method"
            Me.columnGSTPriceMethod.MaxLength = 20
            Me.columnGSTPrice2Method.AllowDBNull = false
            Me.columnGSTPrice2Method.Caption = "Tax Price 2 Method"
            Me.columnGSTPrice2Method.MaxLength = 20
            Me.columnGSTPrice3Method.AllowDBNull = false
            Me.columnGSTPrice3Method.Caption = "Tax Price 3 Method"
            Me.columnGSTPrice3Method.MaxLength = 20
            Me.columnGSTPrice4Method.AllowDBNull = false
            Me.columnGSTPrice4Method.Caption = "Tax Price 4 Method"
            Me.columnGSTPrice4Method.MaxLength = 20
            Me.columnGSTPrice5Method.AllowDBNull = false
            Me.columnGSTPrice5Method.Caption = "Tax Price 5 Method"
            Me.columnGSTPrice5Method.MaxLength = 20
            Me.columnIsUpdateGSTPriceMethod.AllowDBNull = false
            Me.columnIsUpdateGSTPriceMethod.Caption = "Is Update to Tax Price 1 Method"
            Me.columnIsUpdateGSTPriceMethod.MaxLength = 1
            Me.columnIsUpdateGSTPrice2Method.AllowDBNull = false
            Me.columnIsUpdateGSTPrice2Method.Caption = "Is Update to Tax Price 2 Method"
            Me.columnIsUpdateGSTPrice2Method.MaxLength = 1
            Me.columnIsUpdateGSTPrice3Method.AllowDBNull = false
            Me.columnIsUpdateGSTPrice3Method.Caption = "Is Update to Tax Price 3 Method"
            Me.columnIsUpdateGSTPrice3Method.MaxLength = 1
            Me.columnIsUpdateGSTPrice4Method.AllowDBNull = false
            Me.columnIsUpdateGSTPrice4Method.Caption = "Is Update to Tax Price 4 Method"
            Me.columnIsUpdateGSTPrice4Method.MaxLength = 1
            Me.columnIsUpdateGSTPrice5Method.AllowDBNull = false
            Me.columnIsUpdateGSTPrice5Method.Caption = "Is Update to Tax Price 5 Method"
            Me.columnIsUpdateGSTPrice5Method.MaxLength = 1
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnIsUpdateToTaxIDSupply.AllowDBNull = false
            Me.columnIsUpdateToTaxIDSupply.Caption = "Is Update To Tax ID Supply (GST)"
            Me.columnIsUpdateToTaxIDSupply.MaxLength = 1
            Me.columnIsUpdateToTaxIDPurchase.AllowDBNull = false
            Me.columnIsUpdateToTaxIDPurchase.Caption = "Is Update To Tax ID Purchase (GST)"
            Me.columnIsUpdateToTaxIDPurchase.MaxLength = 1
            Me.columnDefaultSupplyTaxCode.AllowDBNull = false
            Me.columnDefaultSupplyTaxCode.Caption = "Default Supply Tax Code (GST)"
            Me.columnDefaultSupplyTaxCode.MaxLength = 20
            Me.columnDefaultPurchaseTaxCode.AllowDBNull = false
            Me.columnDefaultPurchaseTaxCode.Caption = "Default Purchase Tax Code (GST)"
            Me.columnDefaultPurchaseTaxCode.MaxLength = 20
            Me.columnRoundingMethod.AllowDBNull = false
            Me.columnRoundingMethod.Caption = "Rounding Method"
            Me.columnRoundingMethod.MaxLength = 20
            Me.columnRoundingDecimalPlace.AllowDBNull = false
            Me.columnRoundingDecimalPlace.Caption = "Rounding Decimal Place"
            Me.columnIsUpdateToTaxIDSupplySST.AllowDBNull = false
            Me.columnIsUpdateToTaxIDSupplySST.Caption = "Is Update To Tax ID Supply (SST)"
            Me.columnIsUpdateToTaxIDSupplySST.MaxLength = 1
            Me.columnIsUpdateToTaxIDPurchaseSST.AllowDBNull = false
            Me.columnIsUpdateToTaxIDPurchaseSST.Caption = "Is Update To Tax ID Purchase (SST)"
            Me.columnIsUpdateToTaxIDPurchaseSST.MaxLength = 1
            Me.columnDefaultSupplyTaxCodeSST.AllowDBNull = false
            Me.columnDefaultSupplyTaxCodeSST.Caption = "Default Supply Tax Code (SST)"
            Me.columnDefaultSupplyTaxCodeSST.MaxLength = 20
            Me.columnDefaultPurchaseTaxCodeSST.AllowDBNull = false
            Me.columnDefaultPurchaseTaxCodeSST.Caption = "Default Purchase Tax Code (SST)"
            Me.columnDefaultPurchaseTaxCodeSST.MaxLength = 20
            Me.columnIsUpdateToPriceSellAlertLevelMinValue.AllowDBNull = false
            Me.columnIsUpdateToPriceSellAlertLevelMinValue.Caption = "Is Update To Price Sell Min Value"
            Me.columnIsUpdateToPriceSellAlertLevelMinValue.MaxLength = 1
            Me.columnIsUpdateToPriceSellAlertLevelMaxValue.AllowDBNull = false
            Me.columnIsUpdateToPriceSellAlertLevelMaxValue.Caption = "Is Update To Price Sell Max Value"
            Me.columnIsUpdateToPriceSellAlertLevelMaxValue.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockPriceUpdaterMRow() As AcStockPriceUpdaterMRow
            Return CType(Me.NewRow,AcStockPriceUpdaterMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockPriceUpdaterMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockPriceUpdaterMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcStockPriceUpdaterMRowChanged(Me, New AcStockPriceUpdaterMRowChangeEvent(CType(e.Row,AcStockPriceUpdaterMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcStockPriceUpdaterMRowChanging(Me, New AcStockPriceUpdaterMRowChangeEvent(CType(e.Row,AcStockPriceUpdaterMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcStockPriceUpdaterMRowDeleted(Me, New AcStockPriceUpdaterMRowChangeEvent(CType(e.Row,AcStockPriceUpdaterMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcStockPriceUpdaterMRowDeleting(Me, New AcStockPriceUpdaterMRowChangeEvent(CType(e.Row,AcStockPriceUpdaterMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockPriceUpdaterMRow(ByVal row As AcStockPriceUpdaterMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21570AcStockPriceUpdaterDM = New ims21570AcStockPriceUpdaterDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockPriceUpdaterMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class

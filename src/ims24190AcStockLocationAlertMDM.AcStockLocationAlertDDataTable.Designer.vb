Option Strict Off
Option Explicit On

Partial Public Class ims24190AcStockLocationAlertMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockLocationAlertDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockLocationAlertDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceSellAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceSellAlertLevelMinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceSellAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceSellAlertLevelMaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PricePurchaseAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricePurchaseAlertLevelMinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PricePurchaseAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricePurchaseAlertLevelMaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityAlertLevelOnSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityAlertLevelOnSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityAlertLevelOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityAlertLevelOnPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityMinimumLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityMinimumLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityMaximumLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityMaximumLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityReorderLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityReorderLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityReoderDefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityReoderDefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityNormalLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityNormalLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePriceSellAlertLevelMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePriceSellAlertLevelMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePriceSellAlertLevelMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePriceSellAlertLevelMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePricePurchaseAlertLevelMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePricePurchaseAlertLevelMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnablePricePurchaseAlertLevelMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnablePricePurchaseAlertLevelMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableQuantityAlertLevelOnSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableQuantityAlertLevelOnSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableQuantityAlertLevelOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableQuantityAlertLevelOnPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockLocationAlertDRow
            Get
                Return CType(Me.Rows(index),AcStockLocationAlertDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockLocationAlertDRow(ByVal row As AcStockLocationAlertDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockLocationAlertDRow( _
                    ByVal AcStockLocationAlertDID As String,  _
                    ByVal AcStockLocationAlertMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal PriceSellAlertLevelMinValue As Decimal,  _
                    ByVal PriceSellAlertLevelMaxValue As Decimal,  _
                    ByVal PricePurchaseAlertLevelMinValue As Decimal,  _
                    ByVal PricePurchaseAlertLevelMaxValue As Decimal,  _
                    ByVal QuantityAlertLevelOnSell As Decimal,  _
                    ByVal QuantityAlertLevelOnPurchase As Decimal,  _
                    ByVal QuantityMinimumLevel As Decimal,  _
                    ByVal QuantityMaximumLevel As Decimal,  _
                    ByVal QuantityReorderLevel As Decimal,  _
                    ByVal QuantityReoderDefaultValue As Decimal,  _
                    ByVal QuantityNormalLevel As Decimal,  _
                    ByVal IsEnablePriceSellAlertLevelMin As String,  _
                    ByVal IsEnablePriceSellAlertLevelMax As String,  _
                    ByVal IsEnablePricePurchaseAlertLevelMin As String,  _
                    ByVal IsEnablePricePurchaseAlertLevelMax As String,  _
                    ByVal IsEnableQuantityAlertLevelOnSell As String,  _
                    ByVal IsEnableQuantityAlertLevelOnPurchase As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal StockBarcode As String) As AcStockLocationAlertDRow
            Dim rowAcStockLocationAlertDRow As AcStockLocationAlertDRow = CType(Me.NewRow,AcStockLocationAlertDRow)
            Dim columnValuesArray() As Object = New Object() {AcStockLocationAlertDID, AcStockLocationAlertMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, PriceSellAlertLevelMinValue, PriceSellAlertLevelMaxValue, PricePurchaseAlertLevelMinValue, PricePurchaseAlertLevelMaxValue, QuantityAlertLevelOnSell, QuantityAlertLevelOnPurchase, QuantityMinimumLevel, QuantityMaximumLevel, QuantityReorderLevel, QuantityReoderDefaultValue, QuantityNormalLevel, IsEnablePriceSellAlertLevelMin, IsEnablePriceSellAlertLevelMax, IsEnablePricePurchaseAlertLevelMin, IsEnablePricePurchaseAlertLevelMax, IsEnableQuantityAlertLevelOnSell, IsEnableQuantityAlertLevelOnPurchase, ItemRemark1, ItemRemark2, ItemRemark3, CreateBy, CreateDate, EditBy, EditDate, Stamp, StockBarcode}
            rowAcStockLocationAlertDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockLocationAlertDRow)
            Return rowAcStockLocationAlertDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockLocationAlertDID(ByVal AcStockLocationAlertDID As String) As AcStockLocationAlertDRow
            Return CType(Me.Rows.Find(New Object() {AcStockLocationAlertDID}),AcStockLocationAlertDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockLocationAlertDDataTable = CType(MyBase.Clone,AcStockLocationAlertDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockLocationAlertDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockLocationAlertDID = MyBase.Columns("AcStockLocationAlertDID")
            Me.columnAcStockLocationAlertMID = MyBase.Columns("AcStockLocationAlertMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnPriceSellAlertLevelMinValue = MyBase.Columns("PriceSellAlertLevelMinValue")
            Me.columnPriceSellAlertLevelMaxValue = MyBase.Columns("PriceSellAlertLevelMaxValue")
            Me.columnPricePurchaseAlertLevelMinValue = MyBase.Columns("PricePurchaseAlertLevelMinValue")
            Me.columnPricePurchaseAlertLevelMaxValue = MyBase.Columns("PricePurchaseAlertLevelMaxValue")
            Me.columnQuantityAlertLevelOnSell = MyBase.Columns("QuantityAlertLevelOnSell")
            Me.columnQuantityAlertLevelOnPurchase = MyBase.Columns("QuantityAlertLevelOnPurchase")
            Me.columnQuantityMinimumLevel = MyBase.Columns("QuantityMinimumLevel")
            Me.columnQuantityMaximumLevel = MyBase.Columns("QuantityMaximumLevel")
            Me.columnQuantityReorderLevel = MyBase.Columns("QuantityReorderLevel")
            Me.columnQuantityReoderDefaultValue = MyBase.Columns("QuantityReoderDefaultValue")
            Me.columnQuantityNormalLevel = MyBase.Columns("QuantityNormalLevel")
            Me.columnIsEnablePriceSellAlertLevelMin = MyBase.Columns("IsEnablePriceSellAlertLevelMin")
            Me.columnIsEnablePriceSellAlertLevelMax = MyBase.Columns("IsEnablePriceSellAlertLevelMax")
            Me.columnIsEnablePricePurchaseAlertLevelMin = MyBase.Columns("IsEnablePricePurchaseAlertLevelMin")
            Me.columnIsEnablePricePurchaseAlertLevelMax = MyBase.Columns("IsEnablePricePurchaseAlertLevelMax")
            Me.columnIsEnableQuantityAlertLevelOnSell = MyBase.Columns("IsEnableQuantityAlertLevelOnSell")
            Me.columnIsEnableQuantityAlertLevelOnPurchase = MyBase.Columns("IsEnableQuantityAlertLevelOnPurchase")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21580AcStockAlertMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockAlertMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockAlertMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultPriceSellAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultPriceSellAlertLevelMaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultPricePurchaseAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultPricePurchaseAlertLevelMinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultPricePurchaseAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultPricePurchaseAlertLevelMaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityAlertLevelOnSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityAlertLevelOnSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityAlertLevelOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityAlertLevelOnPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityMinimumLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityMinimumLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityMaximumLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityMaximumLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityReorderLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityReorderLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityReoderDefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityReoderDefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultQuantityNormalLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultQuantityNormalLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultIsEnablePriceSellAlertLevelMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIsEnablePriceSellAlertLevelMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultIsEnablePriceSellAlertLevelMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIsEnablePriceSellAlertLevelMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultIsEnablePricePurchaseAlertLevelMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIsEnablePricePurchaseAlertLevelMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultIsEnablePricePurchaseAlertLevelMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIsEnablePricePurchaseAlertLevelMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultIsEnableQuantityAlertLevelOnSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIsEnableQuantityAlertLevelOnSell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultIsEnableQuantityAlertLevelOnPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCancelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCancel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockListLastGenerateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockListLastGenerateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockListLastGenerateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockListLastGenerateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockAlertLastProcessByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockAlertLastProcessBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockAlertLastProcessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockAlertLastProcessDate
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockAlertMRow
            Get
                Return CType(Me.Rows(index),AcStockAlertMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockAlertMRowChanging As AcStockAlertMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockAlertMRowChanged As AcStockAlertMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockAlertMRowDeleting As AcStockAlertMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockAlertMRowDeleted As AcStockAlertMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockAlertMRow(ByVal row As AcStockAlertMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockAlertMRow(ByVal AcStockAlertMID As String, ByVal DefaultAcCompanyID As String, ByVal DocumentDate As Date, ByVal AlertUpdateFilterSQL As String, ByVal DefaultPriceSellAlertLevelMinValue As Decimal, ByVal DefaultPriceSellAlertLevelMaxValue As Decimal, ByVal DefaultPricePurchaseAlertLevelMinValue As Decimal, ByVal DefaultPricePurchaseAlertLevelMaxValue As Decimal, ByVal DefaultQuantityAlertLevelOnSell As Decimal, ByVal DefaultQuantityAlertLevelOnPurchase As Decimal, ByVal DefaultQuantityMinimumLevel As Decimal, ByVal DefaultQuantityMaximumLevel As Decimal, ByVal DefaultQuantityReorderLevel As Decimal, ByVal DefaultQuantityReoderDefaultValue As Decimal, ByVal DefaultQuantityNormalLevel As Decimal, ByVal DefaultIsEnablePriceSellAlertLevelMin As String, ByVal DefaultIsEnablePriceSellAlertLevelMax As String, ByVal DefaultIsEnablePricePurchaseAlertLevelMin As String, ByVal DefaultIsEnablePricePurchaseAlertLevelMax As String, ByVal DefaultIsEnableQuantityAlertLevelOnSell As String, ByVal DefaultIsEnableQuantityAlertLevelOnPurchase As String, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String, ByVal DocumentNote As String, ByVal IsCancel As String, ByVal StockListLastGenerateBy As String, ByVal StockListLastGenerateDate As Date, ByVal StockAlertLastProcessBy As String, ByVal StockAlertLastProcessDate As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyName As String) As AcStockAlertMRow
            Dim rowAcStockAlertMRow As AcStockAlertMRow = CType(Me.NewRow,AcStockAlertMRow)
            Dim columnValuesArray() As Object = New Object() {AcStockAlertMID, DefaultAcCompanyID, DocumentDate, AlertUpdateFilterSQL, DefaultPriceSellAlertLevelMinValue, DefaultPriceSellAlertLevelMaxValue, DefaultPricePurchaseAlertLevelMinValue, DefaultPricePurchaseAlertLevelMaxValue, DefaultQuantityAlertLevelOnSell, DefaultQuantityAlertLevelOnPurchase, DefaultQuantityMinimumLevel, DefaultQuantityMaximumLevel, DefaultQuantityReorderLevel, DefaultQuantityReoderDefaultValue, DefaultQuantityNormalLevel, DefaultIsEnablePriceSellAlertLevelMin, DefaultIsEnablePriceSellAlertLevelMax, DefaultIsEnablePricePurchaseAlertLevelMin, DefaultIsEnablePricePurchaseAlertLevelMax, DefaultIsEnableQuantityAlertLevelOnSell, DefaultIsEnableQuantityAlertLevelOnPurchase, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, StockListLastGenerateBy, StockListLastGenerateDate, StockAlertLastProcessBy, StockAlertLastProcessDate, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName}
            rowAcStockAlertMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockAlertMRow)
            Return rowAcStockAlertMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockAlertMID(ByVal AcStockAlertMID As String) As AcStockAlertMRow
            Return CType(Me.Rows.Find(New Object() {AcStockAlertMID}),AcStockAlertMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockAlertMDataTable = CType(MyBase.Clone,AcStockAlertMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockAlertMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockAlertMID = MyBase.Columns("AcStockAlertMID")
            Me.columnDefaultAcCompanyID = MyBase.Columns("DefaultAcCompanyID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnAlertUpdateFilterSQL = MyBase.Columns("AlertUpdateFilterSQL")
            Me.columnDefaultPriceSellAlertLevelMinValue = MyBase.Columns("DefaultPriceSellAlertLevelMinValue")
            Me.columnDefaultPriceSellAlertLevelMaxValue = MyBase.Columns("DefaultPriceSellAlertLevelMaxValue")
            Me.columnDefaultPricePurchaseAlertLevelMinValue = MyBase.Columns("DefaultPricePurchaseAlertLevelMinValue")
            Me.columnDefaultPricePurchaseAlertLevelMaxValue = MyBase.Columns("DefaultPricePurchaseAlertLevelMaxValue")
            Me.columnDefaultQuantityAlertLevelOnSell = MyBase.Columns("DefaultQuantityAlertLevelOnSell")
            Me.columnDefaultQuantityAlertLevelOnPurchase = MyBase.Columns("DefaultQuantityAlertLevelOnPurchase")
            Me.columnDefaultQuantityMinimumLevel = MyBase.Columns("DefaultQuantityMinimumLevel")
            Me.columnDefaultQuantityMaximumLevel = MyBase.Columns("DefaultQuantityMaximumLevel")
            Me.columnDefaultQuantityReorderLevel = MyBase.Columns("DefaultQuantityReorderLevel")
            Me.columnDefaultQuantityReoderDefaultValue = MyBase.Columns("DefaultQuantityReoderDefaultValue")
            Me.columnDefaultQuantityNormalLevel = MyBase.Columns("DefaultQuantityNormalLevel")
            Me.columnDefaultIsEnablePriceSellAlertLevelMin = MyBase.Columns("DefaultIsEnablePriceSellAlertLevelMin")
            Me.columnDefaultIsEnablePriceSellAlertLevelMax = MyBase.Columns("DefaultIsEnablePriceSellAlertLevelMax")
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMin = MyBase.Columns("DefaultIsEnablePricePurchaseAlertLevelMin")
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMax = MyBase.Columns("DefaultIsEnablePricePurchaseAlertLevelMax")
            Me.columnDefaultIsEnableQuantityAlertLevelOnSell = MyBase.Columns("DefaultIsEnableQuantityAlertLevelOnSell")
            Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase = MyBase.Columns("DefaultIsEnableQuantityAlertLevelOnPurchase")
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
            Me.columnStockAlertLastProcessBy = MyBase.Columns("StockAlertLastProcessBy")
            Me.columnStockAlertLastProcessDate = MyBase.Columns("StockAlertLastProcessDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
        End Sub
        
    End Class
    
End Class

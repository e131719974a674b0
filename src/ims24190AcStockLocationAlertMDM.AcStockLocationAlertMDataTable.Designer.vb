Partial Public Class ims24190AcStockLocationAlertMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockLocationAlertMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockLocationAlertMRow)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockLocationAlertMRow
            Get
                Return CType(Me.Rows(index),AcStockLocationAlertMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockLocationAlertMRow(ByVal row As AcStockLocationAlertMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockLocationAlertMRow( _
                    ByVal AcStockLocationAlertMID As String,  _
                    ByVal DefaultAcCompanyID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal AlertUpdateFilterSQL As String,  _
                    ByVal DefaultPriceSellAlertLevelMinValue As Decimal,  _
                    ByVal DefaultPriceSellAlertLevelMaxValue As Decimal,  _
                    ByVal DefaultPricePurchaseAlertLevelMinValue As Decimal,  _
                    ByVal DefaultPricePurchaseAlertLevelMaxValue As Decimal,  _
                    ByVal DefaultQuantityAlertLevelOnSell As Decimal,  _
                    ByVal DefaultQuantityAlertLevelOnPurchase As Decimal,  _
                    ByVal DefaultQuantityMinimumLevel As Decimal,  _
                    ByVal DefaultQuantityMaximumLevel As Decimal,  _
                    ByVal DefaultQuantityReorderLevel As Decimal,  _
                    ByVal DefaultQuantityReoderDefaultValue As Decimal,  _
                    ByVal DefaultQuantityNormalLevel As Decimal,  _
                    ByVal DefaultIsEnablePriceSellAlertLevelMin As String,  _
                    ByVal DefaultIsEnablePriceSellAlertLevelMax As String,  _
                    ByVal DefaultIsEnablePricePurchaseAlertLevelMin As String,  _
                    ByVal DefaultIsEnablePricePurchaseAlertLevelMax As String,  _
                    ByVal DefaultIsEnableQuantityAlertLevelOnSell As String,  _
                    ByVal DefaultIsEnableQuantityAlertLevelOnPurchase As String,  _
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
                    ByVal StockAlertLastProcessBy As String,  _
                    ByVal StockAlertLastProcessDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCompanyName As String,  _
                    ByVal DocType As String) As AcStockLocationAlertMRow
            Dim rowAcStockLocationAlertMRow As AcStockLocationAlertMRow = CType(Me.NewRow,AcStockLocationAlertMRow)
            Dim columnValuesArray() As Object = New Object() {AcStockLocationAlertMID, DefaultAcCompanyID, DocumentDate, AlertUpdateFilterSQL, DefaultPriceSellAlertLevelMinValue, DefaultPriceSellAlertLevelMaxValue, DefaultPricePurchaseAlertLevelMinValue, DefaultPricePurchaseAlertLevelMaxValue, DefaultQuantityAlertLevelOnSell, DefaultQuantityAlertLevelOnPurchase, DefaultQuantityMinimumLevel, DefaultQuantityMaximumLevel, DefaultQuantityReorderLevel, DefaultQuantityReoderDefaultValue, DefaultQuantityNormalLevel, DefaultIsEnablePriceSellAlertLevelMin, DefaultIsEnablePriceSellAlertLevelMax, DefaultIsEnablePricePurchaseAlertLevelMin, DefaultIsEnablePricePurchaseAlertLevelMax, DefaultIsEnableQuantityAlertLevelOnSell, DefaultIsEnableQuantityAlertLevelOnPurchase, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, StockListLastGenerateBy, StockListLastGenerateDate, StockAlertLastProcessBy, StockAlertLastProcessDate, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, DocType}
            rowAcStockLocationAlertMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockLocationAlertMRow)
            Return rowAcStockLocationAlertMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockLocationAlertMID(ByVal AcStockLocationAlertMID As String) As AcStockLocationAlertMRow
            Return CType(Me.Rows.Find(New Object() {AcStockLocationAlertMID}),AcStockLocationAlertMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockLocationAlertMDataTable = CType(MyBase.Clone,AcStockLocationAlertMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockLocationAlertMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockLocationAlertMID = MyBase.Columns("AcStockLocationAlertMID")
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
            Me.columnDocType = MyBase.Columns("DocType")
        End Sub
        
    End Class
    
End Class

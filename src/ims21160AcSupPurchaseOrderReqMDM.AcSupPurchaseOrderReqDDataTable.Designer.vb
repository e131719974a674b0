Partial Public Class ims21160AcSupPurchaseOrderReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderReqDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPurchaseOrderReqDRow)

    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2ID
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3ID
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockArticleNo
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockISBN
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDBaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDBaseID
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDesc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMDescBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDescBase
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandDesc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryDesc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupDesc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockColorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorDesc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockSizeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeDesc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1Desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2Desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_1Month_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_1Month_Location
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_3Month_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_3Month_Location
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_6Month_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_6Month_Location
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_12Month_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_12Month_Location
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_1Month_Location_AvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_1Month_Location_Avg
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_3Month_Location_AvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_3Month_Location_Avg
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_6Month_Location_AvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_6Month_Location_Avg
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemSalesTrend_Quantity_12Month_Location_AvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSalesTrend_Quantity_12Month_Location_Avg
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BalanceLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceLocation
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupPurchaseOrderReqDRow
            Get
                Return CType(Me.Rows(index),AcSupPurchaseOrderReqDRow)
            End Get
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPurchaseOrderReqDRow(ByVal row As AcSupPurchaseOrderReqDRow)
            Me.Rows.Add(row)
        End Sub
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPurchaseOrderReqDRow( _
                    ByVal AcSupPurchaseOrderReqDID As String,  _
                    ByVal AcSupPurchaseOrderReqMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal ItemQuantity As Decimal,  _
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
                    ByVal ItemSalesTrend_Quantity_1Month_Location As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_3Month_Location As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_6Month_Location As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_12Month_Location As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_1Month_Location_Avg As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_3Month_Location_Avg As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_6Month_Location_Avg As Decimal,  _
                    ByVal ItemSalesTrend_Quantity_12Month_Location_Avg As Decimal,  _
                    ByVal BalanceLocation As Decimal) As AcSupPurchaseOrderReqDRow
            Dim rowAcSupPurchaseOrderReqDRow As AcSupPurchaseOrderReqDRow = CType(Me.NewRow,AcSupPurchaseOrderReqDRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPurchaseOrderReqDID, AcSupPurchaseOrderReqMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemQuantity, ItemRemark1, ItemRemark2, ItemRemark3, CreateBy, CreateDate, EditBy, EditDate, Stamp, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, ItemSalesTrend_Quantity_1Month_Location, ItemSalesTrend_Quantity_3Month_Location, ItemSalesTrend_Quantity_6Month_Location, ItemSalesTrend_Quantity_12Month_Location, ItemSalesTrend_Quantity_1Month_Location_Avg, ItemSalesTrend_Quantity_3Month_Location_Avg, ItemSalesTrend_Quantity_6Month_Location_Avg, ItemSalesTrend_Quantity_12Month_Location_Avg, BalanceLocation}
            rowAcSupPurchaseOrderReqDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupPurchaseOrderReqDRow)
            Return rowAcSupPurchaseOrderReqDRow
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPurchaseOrderReqDID(ByVal AcSupPurchaseOrderReqDID As String) As AcSupPurchaseOrderReqDRow
            Return CType(Me.Rows.Find(New Object() {AcSupPurchaseOrderReqDID}),AcSupPurchaseOrderReqDRow)
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupPurchaseOrderReqDDataTable = CType(MyBase.Clone,AcSupPurchaseOrderReqDDataTable)
            cln.InitVars
            Return cln
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupPurchaseOrderReqDDataTable()
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPurchaseOrderReqDID = MyBase.Columns("AcSupPurchaseOrderReqDID")
            Me.columnAcSupPurchaseOrderReqMID = MyBase.Columns("AcSupPurchaseOrderReqMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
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
            Me.columnItemSalesTrend_Quantity_1Month_Location = MyBase.Columns("ItemSalesTrend_Quantity_1Month_Location")
            Me.columnItemSalesTrend_Quantity_3Month_Location = MyBase.Columns("ItemSalesTrend_Quantity_3Month_Location")
            Me.columnItemSalesTrend_Quantity_6Month_Location = MyBase.Columns("ItemSalesTrend_Quantity_6Month_Location")
            Me.columnItemSalesTrend_Quantity_12Month_Location = MyBase.Columns("ItemSalesTrend_Quantity_12Month_Location")
            Me.columnItemSalesTrend_Quantity_1Month_Location_Avg = MyBase.Columns("ItemSalesTrend_Quantity_1Month_Location_Avg")
            Me.columnItemSalesTrend_Quantity_3Month_Location_Avg = MyBase.Columns("ItemSalesTrend_Quantity_3Month_Location_Avg")
            Me.columnItemSalesTrend_Quantity_6Month_Location_Avg = MyBase.Columns("ItemSalesTrend_Quantity_6Month_Location_Avg")
            Me.columnItemSalesTrend_Quantity_12Month_Location_Avg = MyBase.Columns("ItemSalesTrend_Quantity_12Month_Location_Avg")
            Me.columnBalanceLocation = MyBase.Columns("BalanceLocation")
        End Sub
    
    End Class

End Class

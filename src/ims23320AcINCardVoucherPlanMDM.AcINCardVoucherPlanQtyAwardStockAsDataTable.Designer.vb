Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanQtyAwardStockAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcINCardVoucherPlanQtyAwardStockAsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanQtyAwardStockAsRowChanged As AcINCardVoucherPlanQtyAwardStockAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanQtyAwardStockAsRowDeleting As AcINCardVoucherPlanQtyAwardStockAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanQtyAwardStockAsRowDeleted As AcINCardVoucherPlanQtyAwardStockAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcINCardVoucherPlanQtyAwardStockAsRow(ByVal row As AcINCardVoucherPlanQtyAwardStockAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcINCardVoucherPlanQtyAwardStockAsRow( _
                    ByVal AcINCardVoucherPlanQtyAwardStockAsID As String,  _
                    ByVal AcINCardVoucherPlanMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal ItemRemark3 As String,  _
                    ByVal QuantityBuy As Decimal,  _
                    ByVal QuantityAward As Decimal,  _
                    ByVal QuantityMaxAward As Decimal,  _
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
                    ByVal StockDimensionHeight As Decimal,  _
                    ByVal StockDimensionWidth As Decimal,  _
                    ByVal StockDimensionLength As Decimal,  _
                    ByVal StockWeight As Decimal,  _
                    ByVal AcStockUOMIDDimension As String,  _
                    ByVal AcStockUOMIDWeight As String,  _
                    ByVal StockExtraRemark1 As String,  _
                    ByVal StockExtraRemark2 As String,  _
                    ByVal StockExtraRemark3 As String,  _
                    ByVal StockExtraRemark4 As String) As AcINCardVoucherPlanQtyAwardStockAsRow
            Dim rowAcINCardVoucherPlanQtyAwardStockAsRow As AcINCardVoucherPlanQtyAwardStockAsRow = CType(Me.NewRow,AcINCardVoucherPlanQtyAwardStockAsRow)
            Dim columnValuesArray() As Object = New Object() {AcINCardVoucherPlanQtyAwardStockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, ItemRemark1, ItemRemark2, ItemRemark3, QuantityBuy, QuantityAward, QuantityMaxAward, CreateBy, CreateDate, EditBy, EditDate, Stamp, StockDescription1, StockDescription2, StockUOMRate, StockBarcode, AcStockBrandID, AcStockCategoryID, AcStockGroupID, AcStockColorID, AcStockSizeID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, StockArticleNo, StockISBN, AcStockUOMIDBaseID, AcStockUOMDesc, AcStockUOMDescBase, AcStockBrandDesc, AcStockCategoryDesc, AcStockGroupDesc, AcStockColorDesc, AcStockSizeDesc, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, StockDimensionHeight, StockDimensionWidth, StockDimensionLength, StockWeight, AcStockUOMIDDimension, AcStockUOMIDWeight, StockExtraRemark1, StockExtraRemark2, StockExtraRemark3, StockExtraRemark4}
            rowAcINCardVoucherPlanQtyAwardStockAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcINCardVoucherPlanQtyAwardStockAsRow)
            Return rowAcINCardVoucherPlanQtyAwardStockAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcINCardVoucherPlanQtyAwardStockAsID(ByVal AcINCardVoucherPlanQtyAwardStockAsID As String) As AcINCardVoucherPlanQtyAwardStockAsRow
            Return CType(Me.Rows.Find(New Object() {AcINCardVoucherPlanQtyAwardStockAsID}),AcINCardVoucherPlanQtyAwardStockAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcINCardVoucherPlanQtyAwardStockAsDataTable = CType(MyBase.Clone,AcINCardVoucherPlanQtyAwardStockAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcINCardVoucherPlanQtyAwardStockAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcINCardVoucherPlanQtyAwardStockAsID = MyBase.Columns("AcINCardVoucherPlanQtyAwardStockAsID")
            Me.columnAcINCardVoucherPlanMID = MyBase.Columns("AcINCardVoucherPlanMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnQuantityBuy = MyBase.Columns("QuantityBuy")
            Me.columnQuantityAward = MyBase.Columns("QuantityAward")
            Me.columnQuantityMaxAward = MyBase.Columns("QuantityMaxAward")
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
            Me.columnStockDimensionHeight = MyBase.Columns("StockDimensionHeight")
            Me.columnStockDimensionWidth = MyBase.Columns("StockDimensionWidth")
            Me.columnStockDimensionLength = MyBase.Columns("StockDimensionLength")
            Me.columnStockWeight = MyBase.Columns("StockWeight")
            Me.columnAcStockUOMIDDimension = MyBase.Columns("AcStockUOMIDDimension")
            Me.columnAcStockUOMIDWeight = MyBase.Columns("AcStockUOMIDWeight")
            Me.columnStockExtraRemark1 = MyBase.Columns("StockExtraRemark1")
            Me.columnStockExtraRemark2 = MyBase.Columns("StockExtraRemark2")
            Me.columnStockExtraRemark3 = MyBase.Columns("StockExtraRemark3")
            Me.columnStockExtraRemark4 = MyBase.Columns("StockExtraRemark4")
        End Sub
        
    End Class
    
End Class

Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceDOpticalLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusInvoiceDOpticalLensRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightVAReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightVARead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftSPHReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftSPHRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCYLReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCYLRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftAXISReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftAXISRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftPRISMReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftPRISMRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftVAReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftVARead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDDistanceRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDDistanceRight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDDistanceLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDDistanceLeft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDNearRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDNearRight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDNearLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDNearLeft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegmentRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegmentRight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegmentLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegmentLeft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PupilRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPupilRight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PupilLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPupilLeft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensCoatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensCoating
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensTintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensTint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensDesignTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensDesignType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensMaterialTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensMaterialType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensEdgingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensEdgingType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensSideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLensSide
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusInvoiceDOpticalLensRow
            Get
                Return CType(Me.Rows(index),AcCusInvoiceDOpticalLensRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusInvoiceDOpticalLensRow(ByVal row As AcCusInvoiceDOpticalLensRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusInvoiceDOpticalLensRow( _
                    ByVal AcCusInvoiceDOpticalLensID As String,  _
                    ByVal AcCusInvoiceMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal RightSPHSpec As Decimal,  _
                    ByVal RightCYLSpec As Decimal,  _
                    ByVal RightAXISSpec As Integer,  _
                    ByVal RightPRISMSpec As String,  _
                    ByVal RightVASpec As String,  _
                    ByVal RightNearAddSpec As Decimal,  _
                    ByVal LeftSPHSpec As Decimal,  _
                    ByVal LeftCYLSpec As Decimal,  _
                    ByVal LeftAXISSpec As Integer,  _
                    ByVal LeftPRISMSpec As String,  _
                    ByVal LeftVASpec As String,  _
                    ByVal LeftNearAddSpec As Decimal,  _
                    ByVal RightSPHRead As Decimal,  _
                    ByVal RightCYLRead As Decimal,  _
                    ByVal RightAXISRead As Integer,  _
                    ByVal RightPRISMRead As String,  _
                    ByVal RightVARead As String,  _
                    ByVal LeftSPHRead As Decimal,  _
                    ByVal LeftCYLRead As Decimal,  _
                    ByVal LeftAXISRead As Integer,  _
                    ByVal LeftPRISMRead As String,  _
                    ByVal LeftVARead As String,  _
                    ByVal PDDistanceRight As Decimal,  _
                    ByVal PDDistanceLeft As Decimal,  _
                    ByVal PDNearRight As Decimal,  _
                    ByVal PDNearLeft As Decimal,  _
                    ByVal SegmentRight As Decimal,  _
                    ByVal SegmentLeft As Decimal,  _
                    ByVal PupilRight As Decimal,  _
                    ByVal PupilLeft As Decimal,  _
                    ByVal LensIndex As Decimal,  _
                    ByVal LensCoating As String,  _
                    ByVal LensTint As String,  _
                    ByVal LensDesignType As String,  _
                    ByVal LensMaterialType As String,  _
                    ByVal LensEdgingType As String,  _
                    ByVal Remark As String,  _
                    ByVal SpecType As String,  _
                    ByVal LensSide As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcCusInvoiceDOpticalLensRow
            Dim rowAcCusInvoiceDOpticalLensRow As AcCusInvoiceDOpticalLensRow = CType(Me.NewRow,AcCusInvoiceDOpticalLensRow)
            Dim columnValuesArray() As Object = New Object() {AcCusInvoiceDOpticalLensID, AcCusInvoiceMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, RightSPHSpec, RightCYLSpec, RightAXISSpec, RightPRISMSpec, RightVASpec, RightNearAddSpec, LeftSPHSpec, LeftCYLSpec, LeftAXISSpec, LeftPRISMSpec, LeftVASpec, LeftNearAddSpec, RightSPHRead, RightCYLRead, RightAXISRead, RightPRISMRead, RightVARead, LeftSPHRead, LeftCYLRead, LeftAXISRead, LeftPRISMRead, LeftVARead, PDDistanceRight, PDDistanceLeft, PDNearRight, PDNearLeft, SegmentRight, SegmentLeft, PupilRight, PupilLeft, LensIndex, LensCoating, LensTint, LensDesignType, LensMaterialType, LensEdgingType, Remark, SpecType, LensSide, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcCusInvoiceDOpticalLensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusInvoiceDOpticalLensRow)
            Return rowAcCusInvoiceDOpticalLensRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusInvoiceDOpticalLensID(ByVal AcCusInvoiceDOpticalLensID As String) As AcCusInvoiceDOpticalLensRow
            Return CType(Me.Rows.Find(New Object() {AcCusInvoiceDOpticalLensID}),AcCusInvoiceDOpticalLensRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusInvoiceDOpticalLensDataTable = CType(MyBase.Clone,AcCusInvoiceDOpticalLensDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusInvoiceDOpticalLensDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusInvoiceDOpticalLensID = MyBase.Columns("AcCusInvoiceDOpticalLensID")
            Me.columnAcCusInvoiceMID = MyBase.Columns("AcCusInvoiceMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnRightSPHSpec = MyBase.Columns("RightSPHSpec")
            Me.columnRightCYLSpec = MyBase.Columns("RightCYLSpec")
            Me.columnRightAXISSpec = MyBase.Columns("RightAXISSpec")
            Me.columnRightPRISMSpec = MyBase.Columns("RightPRISMSpec")
            Me.columnRightVASpec = MyBase.Columns("RightVASpec")
            Me.columnRightNearAddSpec = MyBase.Columns("RightNearAddSpec")
            Me.columnLeftSPHSpec = MyBase.Columns("LeftSPHSpec")
            Me.columnLeftCYLSpec = MyBase.Columns("LeftCYLSpec")
            Me.columnLeftAXISSpec = MyBase.Columns("LeftAXISSpec")
            Me.columnLeftPRISMSpec = MyBase.Columns("LeftPRISMSpec")
            Me.columnLeftVASpec = MyBase.Columns("LeftVASpec")
            Me.columnLeftNearAddSpec = MyBase.Columns("LeftNearAddSpec")
            Me.columnRightSPHRead = MyBase.Columns("RightSPHRead")
            Me.columnRightCYLRead = MyBase.Columns("RightCYLRead")
            Me.columnRightAXISRead = MyBase.Columns("RightAXISRead")
            Me.columnRightPRISMRead = MyBase.Columns("RightPRISMRead")
            Me.columnRightVARead = MyBase.Columns("RightVARead")
            Me.columnLeftSPHRead = MyBase.Columns("LeftSPHRead")
            Me.columnLeftCYLRead = MyBase.Columns("LeftCYLRead")
            Me.columnLeftAXISRead = MyBase.Columns("LeftAXISRead")
            Me.columnLeftPRISMRead = MyBase.Columns("LeftPRISMRead")
            Me.columnLeftVARead = MyBase.Columns("LeftVARead")
            Me.columnPDDistanceRight = MyBase.Columns("PDDistanceRight")
            Me.columnPDDistanceLeft = MyBase.Columns("PDDistanceLeft")
            Me.columnPDNearRight = MyBase.Columns("PDNearRight")
            Me.columnPDNearLeft = MyBase.Columns("PDNearLeft")
            Me.columnSegmentRight = MyBase.Columns("SegmentRight")
            Me.columnSegmentLeft = MyBase.Columns("SegmentLeft")
            Me.columnPupilRight = MyBase.Columns("PupilRight")
            Me.columnPupilLeft = MyBase.Columns("PupilLeft")
            Me.columnLensIndex = MyBase.Columns("LensIndex")
            Me.columnLensCoating = MyBase.Columns("LensCoating")
            Me.columnLensTint = MyBase.Columns("LensTint")
            Me.columnLensDesignType = MyBase.Columns("LensDesignType")
            Me.columnLensMaterialType = MyBase.Columns("LensMaterialType")
            Me.columnLensEdgingType = MyBase.Columns("LensEdgingType")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnSpecType = MyBase.Columns("SpecType")
            Me.columnLensSide = MyBase.Columns("LensSide")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub

    End Class

End Class

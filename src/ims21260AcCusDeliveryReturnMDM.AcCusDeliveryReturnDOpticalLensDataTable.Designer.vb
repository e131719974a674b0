Partial Public Class ims21260AcCusDeliveryReturnMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDeliveryReturnDOpticalLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusDeliveryReturnDOpticalLensRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusDeliveryReturnDOpticalLensRowDeleting As AcCusDeliveryReturnDOpticalLensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusDeliveryReturnDOpticalLensRowDeleted As AcCusDeliveryReturnDOpticalLensRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusDeliveryReturnDOpticalLensRow(ByVal row As AcCusDeliveryReturnDOpticalLensRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusDeliveryReturnDOpticalLensRow( _
                    ByVal AcCusDeliveryReturnDOpticalLensID As String,  _
                    ByVal AcCusDeliveryReturnMID As String,  _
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
                    ByVal Stamp As Integer) As AcCusDeliveryReturnDOpticalLensRow
            Dim rowAcCusDeliveryReturnDOpticalLensRow As AcCusDeliveryReturnDOpticalLensRow = CType(Me.NewRow,AcCusDeliveryReturnDOpticalLensRow)
            Dim columnValuesArray() As Object = New Object() {AcCusDeliveryReturnDOpticalLensID, AcCusDeliveryReturnMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, RightSPHSpec, RightCYLSpec, RightAXISSpec, RightPRISMSpec, RightVASpec, RightNearAddSpec, LeftSPHSpec, LeftCYLSpec, LeftAXISSpec, LeftPRISMSpec, LeftVASpec, LeftNearAddSpec, RightSPHRead, RightCYLRead, RightAXISRead, RightPRISMRead, RightVARead, LeftSPHRead, LeftCYLRead, LeftAXISRead, LeftPRISMRead, LeftVARead, PDDistanceRight, PDDistanceLeft, PDNearRight, PDNearLeft, SegmentRight, SegmentLeft, PupilRight, PupilLeft, LensIndex, LensCoating, LensTint, LensDesignType, LensMaterialType, LensEdgingType, Remark, SpecType, LensSide, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcCusDeliveryReturnDOpticalLensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusDeliveryReturnDOpticalLensRow)
            Return rowAcCusDeliveryReturnDOpticalLensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusDeliveryReturnDOpticalLensID(ByVal AcCusDeliveryReturnDOpticalLensID As String) As AcCusDeliveryReturnDOpticalLensRow
            Return CType(Me.Rows.Find(New Object() {AcCusDeliveryReturnDOpticalLensID}),AcCusDeliveryReturnDOpticalLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusDeliveryReturnDOpticalLensDataTable = CType(MyBase.Clone,AcCusDeliveryReturnDOpticalLensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusDeliveryReturnDOpticalLensDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusDeliveryReturnDOpticalLensID = Me.Columns("AcCusDeliveryReturnDOpticalLensID")
            Me.columnAcCusDeliveryReturnMID = Me.Columns("AcCusDeliveryReturnMID")
            Me.columnItemNo = Me.Columns("ItemNo")
            Me.columnItemDisplaySeq = Me.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = Me.Columns("AcCompanyID")
            Me.columnAcStockID = Me.Columns("AcStockID")
            Me.columnAcStockUOMID = Me.Columns("AcStockUOMID")
            Me.columnRightSPHSpec = Me.Columns("RightSPHSpec")
            Me.columnRightCYLSpec = Me.Columns("RightCYLSpec")
            Me.columnRightAXISSpec = Me.Columns("RightAXISSpec")
            Me.columnRightPRISMSpec = Me.Columns("RightPRISMSpec")
            Me.columnRightVASpec = Me.Columns("RightVASpec")
            Me.columnRightNearAddSpec = Me.Columns("RightNearAddSpec")
            Me.columnLeftSPHSpec = Me.Columns("LeftSPHSpec")
            Me.columnLeftCYLSpec = Me.Columns("LeftCYLSpec")
            Me.columnLeftAXISSpec = Me.Columns("LeftAXISSpec")
            Me.columnLeftPRISMSpec = Me.Columns("LeftPRISMSpec")
            Me.columnLeftVASpec = Me.Columns("LeftVASpec")
            Me.columnLeftNearAddSpec = Me.Columns("LeftNearAddSpec")
            Me.columnRightSPHRead = Me.Columns("RightSPHRead")
            Me.columnRightCYLRead = Me.Columns("RightCYLRead")
            Me.columnRightAXISRead = Me.Columns("RightAXISRead")
            Me.columnRightPRISMRead = Me.Columns("RightPRISMRead")
            Me.columnRightVARead = Me.Columns("RightVARead")
            Me.columnLeftSPHRead = Me.Columns("LeftSPHRead")
            Me.columnLeftCYLRead = Me.Columns("LeftCYLRead")
            Me.columnLeftAXISRead = Me.Columns("LeftAXISRead")
            Me.columnLeftPRISMRead = Me.Columns("LeftPRISMRead")
            Me.columnLeftVARead = Me.Columns("LeftVARead")
            Me.columnPDDistanceRight = Me.Columns("PDDistanceRight")
            Me.columnPDDistanceLeft = Me.Columns("PDDistanceLeft")
            Me.columnPDNearRight = Me.Columns("PDNearRight")
            Me.columnPDNearLeft = Me.Columns("PDNearLeft")
            Me.columnSegmentRight = Me.Columns("SegmentRight")
            Me.columnSegmentLeft = Me.Columns("SegmentLeft")
            Me.columnPupilRight = Me.Columns("PupilRight")
            Me.columnPupilLeft = Me.Columns("PupilLeft")
            Me.columnLensIndex = Me.Columns("LensIndex")
            Me.columnLensCoating = Me.Columns("LensCoating")
            Me.columnLensTint = Me.Columns("LensTint")
            Me.columnLensDesignType = Me.Columns("LensDesignType")
            Me.columnLensMaterialType = Me.Columns("LensMaterialType")
            Me.columnLensEdgingType = Me.Columns("LensEdgingType")
            Me.columnRemark = Me.Columns("Remark")
            Me.columnSpecType = Me.Columns("SpecType")
            Me.columnLensSide = Me.Columns("LensSide")
            Me.columnCreateBy = Me.Columns("CreateBy")
            Me.columnCreateDate = Me.Columns("CreateDate")
            Me.columnEditBy = Me.Columns("EditBy")
            Me.columnEditDate = Me.Columns("EditDate")
            Me.columnStamp = Me.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusDeliveryReturnDOpticalLensID = New Global.System.Data.DataColumn("AcCusDeliveryReturnDOpticalLensID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcCusDeliveryReturnDOpticalLensID)
            Me.columnAcCusDeliveryReturnMID = New Global.System.Data.DataColumn("AcCusDeliveryReturnMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcCusDeliveryReturnMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcStockUOMID)
            Me.columnRightSPHSpec = New Global.System.Data.DataColumn("RightSPHSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightSPHSpec)
            Me.columnRightCYLSpec = New Global.System.Data.DataColumn("RightCYLSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightCYLSpec)
            Me.columnRightAXISSpec = New Global.System.Data.DataColumn("RightAXISSpec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightAXISSpec)
            Me.columnRightPRISMSpec = New Global.System.Data.DataColumn("RightPRISMSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightPRISMSpec)
            Me.columnRightVASpec = New Global.System.Data.DataColumn("RightVASpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightVASpec)
            Me.columnRightNearAddSpec = New Global.System.Data.DataColumn("RightNearAddSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightNearAddSpec)
            Me.columnLeftSPHSpec = New Global.System.Data.DataColumn("LeftSPHSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftSPHSpec)
            Me.columnLeftCYLSpec = New Global.System.Data.DataColumn("LeftCYLSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftCYLSpec)
            Me.columnLeftAXISSpec = New Global.System.Data.DataColumn("LeftAXISSpec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftAXISSpec)
            Me.columnLeftPRISMSpec = New Global.System.Data.DataColumn("LeftPRISMSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftPRISMSpec)
            Me.columnLeftVASpec = New Global.System.Data.DataColumn("LeftVASpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftVASpec)
            Me.columnLeftNearAddSpec = New Global.System.Data.DataColumn("LeftNearAddSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftNearAddSpec)
            Me.columnRightSPHRead = New Global.System.Data.DataColumn("RightSPHRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightSPHRead)
            Me.columnRightCYLRead = New Global.System.Data.DataColumn("RightCYLRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightCYLRead)
            Me.columnRightAXISRead = New Global.System.Data.DataColumn("RightAXISRead", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightAXISRead)
            Me.columnRightPRISMRead = New Global.System.Data.DataColumn("RightPRISMRead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightPRISMRead)
            Me.columnRightVARead = New Global.System.Data.DataColumn("RightVARead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRightVARead)
            Me.columnLeftSPHRead = New Global.System.Data.DataColumn("LeftSPHRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftSPHRead)
            Me.columnLeftCYLRead = New Global.System.Data.DataColumn("LeftCYLRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftCYLRead)
            Me.columnLeftAXISRead = New Global.System.Data.DataColumn("LeftAXISRead", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftAXISRead)
            Me.columnLeftPRISMRead = New Global.System.Data.DataColumn("LeftPRISMRead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftPRISMRead)
            Me.columnLeftVARead = New Global.System.Data.DataColumn("LeftVARead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLeftVARead)
            Me.columnPDDistanceRight = New Global.System.Data.DataColumn("PDDistanceRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPDDistanceRight)
            Me.columnPDDistanceLeft = New Global.System.Data.DataColumn("PDDistanceLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPDDistanceLeft)
            Me.columnPDNearRight = New Global.System.Data.DataColumn("PDNearRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPDNearRight)
            Me.columnPDNearLeft = New Global.System.Data.DataColumn("PDNearLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPDNearLeft)
            Me.columnSegmentRight = New Global.System.Data.DataColumn("SegmentRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSegmentRight)
            Me.columnSegmentLeft = New Global.System.Data.DataColumn("SegmentLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSegmentLeft)
            Me.columnPupilRight = New Global.System.Data.DataColumn("PupilRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPupilRight)
            Me.columnPupilLeft = New Global.System.Data.DataColumn("PupilLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPupilLeft)
            Me.columnLensIndex = New Global.System.Data.DataColumn("LensIndex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensIndex)
            Me.columnLensCoating = New Global.System.Data.DataColumn("LensCoating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensCoating)
            Me.columnLensTint = New Global.System.Data.DataColumn("LensTint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensTint)
            Me.columnLensDesignType = New Global.System.Data.DataColumn("LensDesignType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensDesignType)
            Me.columnLensMaterialType = New Global.System.Data.DataColumn("LensMaterialType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensMaterialType)
            Me.columnLensEdgingType = New Global.System.Data.DataColumn("LensEdgingType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensEdgingType)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRemark)
            Me.columnSpecType = New Global.System.Data.DataColumn("SpecType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSpecType)
            Me.columnLensSide = New Global.System.Data.DataColumn("LensSide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLensSide)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcCusDeliveryReturnDOpticalLensID}, true))
            Me.columnAcCusDeliveryReturnDOpticalLensID.AllowDBNull = false
            Me.columnAcCusDeliveryReturnDOpticalLensID.Unique = true
            Me.columnAcCusDeliveryReturnDOpticalLensID.Caption = "Record ID"
            Me.columnAcCusDeliveryReturnDOpticalLensID.MaxLength = 40
            Me.columnAcCusDeliveryReturnMID.AllowDBNull = false
            Me.columnAcCusDeliveryReturnMID.Caption = "Document Number"
            Me.columnAcCusDeliveryReturnMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnRightSPHSpec.Caption = "SPHERE"
            Me.columnRightCYLSpec.Caption = "CYL"
            Me.columnRightAXISSpec.Caption = "AXIS"
            Me.columnRightPRISMSpec.Caption = "PRISM"
            Me.columnRightPRISMSpec.MaxLength = 20
            Me.columnRightVASpec.Caption = "VA"
            Me.columnRightVASpec.MaxLength = 20
            Me.columnRightNearAddSpec.Caption = "NEAR ADD"
            Me.columnLeftSPHSpec.Caption = "SPHERE"
            Me.columnLeftCYLSpec.Caption = "CYL"
            Me.columnLeftAXISSpec.Caption = "AXIS"
            Me.columnLeftPRISMSpec.Caption = "PRISM"
            Me.columnLeftPRISMSpec.MaxLength = 20
            Me.columnLeftVASpec.Caption = "VA"
            Me.columnLeftVASpec.MaxLength = 20
            Me.columnLeftNearAddSpec.Caption = "NEAR ADD"
            Me.columnRightSPHRead.Caption = "SPHERE"
            Me.columnRightCYLRead.Caption = "CYL"
            Me.columnRightAXISRead.Caption = "AXIS"
            Me.columnRightPRISMRead.Caption = "PRISM"
            Me.columnRightPRISMRead.MaxLength = 20
            Me.columnRightVARead.Caption = "VA"
            Me.columnRightVARead.MaxLength = 20
            Me.columnLeftSPHRead.Caption = "SPHERE"
            Me.columnLeftCYLRead.Caption = "CYL"
            Me.columnLeftAXISRead.Caption = "AXIS"
            Me.columnLeftPRISMRead.Caption = "PRISM"
            Me.columnLeftPRISMRead.MaxLength = 20
            Me.columnLeftVARead.Caption = "VA"
            Me.columnLeftVARead.MaxLength = 20
            Me.columnPDDistanceRight.Caption = "RIGHT"
            Me.columnPDDistanceLeft.Caption = "LEFT"
            Me.columnPDNearRight.Caption = "RIGHT"
            Me.columnPDNearLeft.Caption = "LEFT"
            Me.columnSegmentRight.Caption = "SEGMENT"
            Me.columnSegmentLeft.Caption = "SEGMENT"
            Me.columnPupilRight.Caption = "PUPIL"
            Me.columnPupilLeft.Caption = "PUPIL"
            Me.columnLensIndex.Caption = "INDEX"
            Me.columnLensCoating.Caption = "COATING"
            Me.columnLensCoating.MaxLength = 20
            Me.columnLensTint.Caption = "TINT"
            Me.columnLensTint.MaxLength = 20
            Me.columnLensDesignType.Caption = "LENS DESIGN TYPE"
            Me.columnLensDesignType.MaxLength = 20
            Me.columnLensMaterialType.Caption = "LENS MATERIAL TYPE"
            Me.columnLensMaterialType.MaxLength = 20
            Me.columnLensEdgingType.Caption = "LENS EDGING TYPE"
            Me.columnLensEdgingType.MaxLength = 20
            Me.columnSpecType.AllowDBNull = false
            Me.columnSpecType.Caption = "Spec Type"
            Me.columnSpecType.MaxLength = 10
            Me.columnLensSide.AllowDBNull = false
            Me.columnLensSide.Caption = "Lens Side"
            Me.columnLensSide.MaxLength = 10
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusDeliveryReturnDOpticalLensRow() As AcCusDeliveryReturnDOpticalLensRow
            Return CType(Me.NewRow,AcCusDeliveryReturnDOpticalLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusDeliveryReturnDOpticalLensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusDeliveryReturnDOpticalLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusDeliveryReturnDOpticalLensRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusDeliveryReturnDOpticalLensRowChanged(Me, New AcCusDeliveryReturnDOpticalLensRowChangeEvent(CType(e.Row,AcCusDeliveryReturnDOpticalLensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusDeliveryReturnDOpticalLensRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusDeliveryReturnDOpticalLensRowChanging(Me, New AcCusDeliveryReturnDOpticalLensRowChangeEvent(CType(e.Row,AcCusDeliveryReturnDOpticalLensRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

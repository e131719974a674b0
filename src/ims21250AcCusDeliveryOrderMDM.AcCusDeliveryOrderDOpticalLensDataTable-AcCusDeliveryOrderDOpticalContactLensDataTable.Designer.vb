Option Strict Off
Option Explicit On

Partial Public Class ims21250AcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDeliveryOrderDOpticalLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusDeliveryOrderDOpticalLensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusDeliveryOrderDOpticalLensID = New Global.System.Data.DataColumn("AcCusDeliveryOrderDOpticalLensID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusDeliveryOrderDOpticalLensID)
            Me.columnAcCusDeliveryOrderMID = New Global.System.Data.DataColumn("AcCusDeliveryOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusDeliveryOrderMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnRightSPHSpec = New Global.System.Data.DataColumn("RightSPHSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightSPHSpec)
            Me.columnRightCYLSpec = New Global.System.Data.DataColumn("RightCYLSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightCYLSpec)
            Me.columnRightAXISSpec = New Global.System.Data.DataColumn("RightAXISSpec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightAXISSpec)
            Me.columnRightPRISMSpec = New Global.System.Data.DataColumn("RightPRISMSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightPRISMSpec)
            Me.columnRightVASpec = New Global.System.Data.DataColumn("RightVASpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightVASpec)
            Me.columnRightNearAddSpec = New Global.System.Data.DataColumn("RightNearAddSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightNearAddSpec)
            Me.columnLeftSPHSpec = New Global.System.Data.DataColumn("LeftSPHSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftSPHSpec)
            Me.columnLeftCYLSpec = New Global.System.Data.DataColumn("LeftCYLSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftCYLSpec)
            Me.columnLeftAXISSpec = New Global.System.Data.DataColumn("LeftAXISSpec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftAXISSpec)
            Me.columnLeftPRISMSpec = New Global.System.Data.DataColumn("LeftPRISMSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftPRISMSpec)
            Me.columnLeftVASpec = New Global.System.Data.DataColumn("LeftVASpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftVASpec)
            Me.columnLeftNearAddSpec = New Global.System.Data.DataColumn("LeftNearAddSpec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftNearAddSpec)
            Me.columnRightSPHRead = New Global.System.Data.DataColumn("RightSPHRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightSPHRead)
            Me.columnRightCYLRead = New Global.System.Data.DataColumn("RightCYLRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightCYLRead)
            Me.columnRightAXISRead = New Global.System.Data.DataColumn("RightAXISRead", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightAXISRead)
            Me.columnRightPRISMRead = New Global.System.Data.DataColumn("RightPRISMRead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightPRISMRead)
            Me.columnRightVARead = New Global.System.Data.DataColumn("RightVARead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightVARead)
            Me.columnLeftSPHRead = New Global.System.Data.DataColumn("LeftSPHRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftSPHRead)
            Me.columnLeftCYLRead = New Global.System.Data.DataColumn("LeftCYLRead", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftCYLRead)
            Me.columnLeftAXISRead = New Global.System.Data.DataColumn("LeftAXISRead", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftAXISRead)
            Me.columnLeftPRISMRead = New Global.System.Data.DataColumn("LeftPRISMRead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftPRISMRead)
            Me.columnLeftVARead = New Global.System.Data.DataColumn("LeftVARead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftVARead)
            Me.columnPDDistanceRight = New Global.System.Data.DataColumn("PDDistanceRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDDistanceRight)
            Me.columnPDDistanceLeft = New Global.System.Data.DataColumn("PDDistanceLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDDistanceLeft)
            Me.columnPDNearRight = New Global.System.Data.DataColumn("PDNearRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDNearRight)
            Me.columnPDNearLeft = New Global.System.Data.DataColumn("PDNearLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDNearLeft)
            Me.columnSegmentRight = New Global.System.Data.DataColumn("SegmentRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegmentRight)
            Me.columnSegmentLeft = New Global.System.Data.DataColumn("SegmentLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegmentLeft)
            Me.columnPupilRight = New Global.System.Data.DataColumn("PupilRight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPupilRight)
            Me.columnPupilLeft = New Global.System.Data.DataColumn("PupilLeft", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPupilLeft)
            Me.columnLensIndex = New Global.System.Data.DataColumn("LensIndex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensIndex)
            Me.columnLensCoating = New Global.System.Data.DataColumn("LensCoating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensCoating)
            Me.columnLensTint = New Global.System.Data.DataColumn("LensTint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensTint)
            Me.columnLensDesignType = New Global.System.Data.DataColumn("LensDesignType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensDesignType)
            Me.columnLensMaterialType = New Global.System.Data.DataColumn("LensMaterialType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensMaterialType)
            Me.columnLensEdgingType = New Global.System.Data.DataColumn("LensEdgingType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensEdgingType)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnSpecType = New Global.System.Data.DataColumn("SpecType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecType)
            Me.columnLensSide = New Global.System.Data.DataColumn("LensSide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLensSide)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcCusDeliveryOrderDOpticalLensID}, true))
            Me.columnAcCusDeliveryOrderDOpticalLensID.AllowDBNull = false
            Me.columnAcCusDeliveryOrderDOpticalLensID.Unique = true
            Me.columnAcCusDeliveryOrderDOpticalLensID.Caption = "Record ID"
            Me.columnAcCusDeliveryOrderDOpticalLensID.MaxLength = 40
            Me.columnAcCusDeliveryOrderMID.AllowDBNull = false
            Me.columnAcCusDeliveryOrderMID.Caption = "Document Number"
            Me.columnAcCusDeliveryOrderMID.MaxLength = 20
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
        Public Function NewAcCusDeliveryOrderDOpticalLensRow() As AcCusDeliveryOrderDOpticalLensRow
            Return CType(Me.NewRow,AcCusDeliveryOrderDOpticalLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusDeliveryOrderDOpticalLensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusDeliveryOrderDOpticalLensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCusDeliveryOrderDOpticalLensRowChanged(Me, New AcCusDeliveryOrderDOpticalLensRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDOpticalLensRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCusDeliveryOrderDOpticalLensRowChanging(Me, New AcCusDeliveryOrderDOpticalLensRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDOpticalLensRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCusDeliveryOrderDOpticalLensRowDeleted(Me, New AcCusDeliveryOrderDOpticalLensRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDOpticalLensRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCusDeliveryOrderDOpticalLensRowDeleting(Me, New AcCusDeliveryOrderDOpticalLensRowChangeEvent(CType(e.Row,AcCusDeliveryOrderDOpticalLensRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusDeliveryOrderDOpticalLensRow(ByVal row As AcCusDeliveryOrderDOpticalLensRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21250AcCusDeliveryOrderMDM = New ims21250AcCusDeliveryOrderMDM()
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
            attribute2.FixedValue = "AcCusDeliveryOrderDOpticalLensDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcCusDeliveryOrderDOpticalContactLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusDeliveryOrderDOpticalContactLensRow)
        
        Private columnAcCusDeliveryOrderDOpticalContactLensID As Global.System.Data.DataColumn
        
        Private columnAcCusDeliveryOrderMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnRightSPHCL As Global.System.Data.DataColumn
        
        Private columnRightCYLCL As Global.System.Data.DataColumn
        
        Private columnRightAXISCL As Global.System.Data.DataColumn
        
        Private columnRightCOLCL As Global.System.Data.DataColumn
        
        Private columnRightBCCL As Global.System.Data.DataColumn
        
        Private columnRightDIACL As Global.System.Data.DataColumn
        
        Private columnRightNearAddCL As Global.System.Data.DataColumn
        
        Private columnLeftSPHCL As Global.System.Data.DataColumn
        
        Private columnLeftCYLCL As Global.System.Data.DataColumn
        
        Private columnLeftAXISCL As Global.System.Data.DataColumn
        
        Private columnLeftCOLCL As Global.System.Data.DataColumn
        
        Private columnLeftBCCL As Global.System.Data.DataColumn
        
        Private columnLeftDIACL As Global.System.Data.DataColumn
        
        Private columnLeftNearAddCL As Global.System.Data.DataColumn
        
        Private columnRightSPHReadCL As Global.System.Data.DataColumn
        
        Private columnRightCYLReadCL As Global.System.Data.DataColumn
        
        Private columnRightAXISReadCL As Global.System.Data.DataColumn
        
        Private columnRightCOLReadCL As Global.System.Data.DataColumn
        
        Private columnRightBCReadCL As Global.System.Data.DataColumn
        
        Private columnRightDIAReadCL As Global.System.Data.DataColumn
        
        Private columnLeftSPHReadCL As Global.System.Data.DataColumn
        
        Private columnLeftCYLReadCL As Global.System.Data.DataColumn
        
        Private columnLeftAXISReadCL As Global.System.Data.DataColumn
        
        Private columnLeftCOLReadCL As Global.System.Data.DataColumn
        
        Private columnLeftBCReadCL As Global.System.Data.DataColumn
        
        Private columnLeftDIAReadCL As Global.System.Data.DataColumn
        
        Private columnFinalRightSPHCL As Global.System.Data.DataColumn
        
        Private columnFinalRightCYLCL As Global.System.Data.DataColumn
        
        Private columnFinalRightAXISCL As Global.System.Data.DataColumn
        
        Private columnFinalRightCOLCL As Global.System.Data.DataColumn
        
        Private columnFinalRightBCCL As Global.System.Data.DataColumn
        
        Private columnFinalRightDIACL As Global.System.Data.DataColumn
        
        Private columnFinalRightNearAddCL As Global.System.Data.DataColumn
        
        Private columnFinalLeftSPHCL As Global.System.Data.DataColumn
        
        Private columnFinalLeftCYLCL As Global.System.Data.DataColumn
        
        Private columnFinalLeftAXISCL As Global.System.Data.DataColumn
        
        Private columnFinalLeftCOLCL As Global.System.Data.DataColumn
        
        Private columnFinalLeftBCCL As Global.System.Data.DataColumn
        
        Private columnFinalLeftDIACL As Global.System.Data.DataColumn
        
        Private columnFinalLeftNearAddCL As Global.System.Data.DataColumn
        
        Private columnCL_Type As Global.System.Data.DataColumn
        
        Private columnKReadingRight As Global.System.Data.DataColumn
        
        Private columnKReadingLeft As Global.System.Data.DataColumn
        
        Private columnCorneaDIA As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnLensSide As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCusDeliveryOrderDOpticalContactLens"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusDeliveryOrderDOpticalContactLensIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusDeliveryOrderDOpticalContactLensID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusDeliveryOrderMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusDeliveryOrderMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusDeliveryOrderDOpticalContactLensRowChanging As AcCusDeliveryOrderDOpticalContactLensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusDeliveryOrderDOpticalContactLensRowChanged As AcCusDeliveryOrderDOpticalContactLensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusDeliveryOrderDOpticalContactLensRowDeleting As AcCusDeliveryOrderDOpticalContactLensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusDeliveryOrderDOpticalContactLensRowDeleted As AcCusDeliveryOrderDOpticalContactLensRowChangeEventHandler
        
    End Class
    
End Class

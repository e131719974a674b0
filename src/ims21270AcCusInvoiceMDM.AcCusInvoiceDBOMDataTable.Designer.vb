Option Strict Off
Option Explicit On

Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceDBOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusInvoiceDBOMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusInvoiceDBOMRow(ByVal row As AcCusInvoiceDBOMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusInvoiceDBOMRow( _
                    ByVal AcCusInvoiceDBOMID As String,  _
                    ByVal AcCusInvoiceMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal ParentAcStockID As String,  _
                    ByVal ParentAcStockUOMID As String,  _
                    ByVal RawMaterialAcStockID As String,  _
                    ByVal RawMaterialAcStockUOMID As String,  _
                    ByVal RawMaterialQuantity As Decimal,  _
                    ByVal StockSerialNumber As String,  _
                    ByVal AlternativeAcStockID As String,  _
                    ByVal AlternativeAcStockUOMID As String,  _
                    ByVal AlternativeQuantity As Decimal,  _
                    ByVal AlternativeStockSerialNumber As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer) As AcCusInvoiceDBOMRow
            Dim rowAcCusInvoiceDBOMRow As AcCusInvoiceDBOMRow = CType(Me.NewRow,AcCusInvoiceDBOMRow)
            Dim columnValuesArray() As Object = New Object() {AcCusInvoiceDBOMID, AcCusInvoiceMID, ItemNo, ItemDisplaySeq, AcCompanyID, ParentAcStockID, ParentAcStockUOMID, RawMaterialAcStockID, RawMaterialAcStockUOMID, RawMaterialQuantity, StockSerialNumber, AlternativeAcStockID, AlternativeAcStockUOMID, AlternativeQuantity, AlternativeStockSerialNumber, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo}
            rowAcCusInvoiceDBOMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusInvoiceDBOMRow)
            Return rowAcCusInvoiceDBOMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusInvoiceDBOMID(ByVal AcCusInvoiceDBOMID As String) As AcCusInvoiceDBOMRow
            Return CType(Me.Rows.Find(New Object() {AcCusInvoiceDBOMID}),AcCusInvoiceDBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusInvoiceDBOMDataTable = CType(MyBase.Clone,AcCusInvoiceDBOMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusInvoiceDBOMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusInvoiceDBOMID = MyBase.Columns("AcCusInvoiceDBOMID")
            Me.columnAcCusInvoiceMID = MyBase.Columns("AcCusInvoiceMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnParentAcStockID = MyBase.Columns("ParentAcStockID")
            Me.columnParentAcStockUOMID = MyBase.Columns("ParentAcStockUOMID")
            Me.columnRawMaterialAcStockID = MyBase.Columns("RawMaterialAcStockID")
            Me.columnRawMaterialAcStockUOMID = MyBase.Columns("RawMaterialAcStockUOMID")
            Me.columnRawMaterialQuantity = MyBase.Columns("RawMaterialQuantity")
            Me.columnStockSerialNumber = MyBase.Columns("StockSerialNumber")
            Me.columnAlternativeAcStockID = MyBase.Columns("AlternativeAcStockID")
            Me.columnAlternativeAcStockUOMID = MyBase.Columns("AlternativeAcStockUOMID")
            Me.columnAlternativeQuantity = MyBase.Columns("AlternativeQuantity")
            Me.columnAlternativeStockSerialNumber = MyBase.Columns("AlternativeStockSerialNumber")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusInvoiceDBOMID = New Global.System.Data.DataColumn("AcCusInvoiceDBOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusInvoiceDBOMID)
            Me.columnAcCusInvoiceMID = New Global.System.Data.DataColumn("AcCusInvoiceMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusInvoiceMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnParentAcStockID = New Global.System.Data.DataColumn("ParentAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentAcStockID)
            Me.columnParentAcStockUOMID = New Global.System.Data.DataColumn("ParentAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentAcStockUOMID)
            Me.columnRawMaterialAcStockID = New Global.System.Data.DataColumn("RawMaterialAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawMaterialAcStockID)
            Me.columnRawMaterialAcStockUOMID = New Global.System.Data.DataColumn("RawMaterialAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawMaterialAcStockUOMID)
            Me.columnRawMaterialQuantity = New Global.System.Data.DataColumn("RawMaterialQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRawMaterialQuantity)
            Me.columnStockSerialNumber = New Global.System.Data.DataColumn("StockSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockSerialNumber)
            Me.columnAlternativeAcStockID = New Global.System.Data.DataColumn("AlternativeAcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeAcStockID)
            Me.columnAlternativeAcStockUOMID = New Global.System.Data.DataColumn("AlternativeAcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeAcStockUOMID)
            Me.columnAlternativeQuantity = New Global.System.Data.DataColumn("AlternativeQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeQuantity)
            Me.columnAlternativeStockSerialNumber = New Global.System.Data.DataColumn("AlternativeStockSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternativeStockSerialNumber)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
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
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusInvoiceDBOM", New Global.System.Data.DataColumn() {Me.columnAcCusInvoiceDBOMID}, true))
            Me.columnAcCusInvoiceDBOMID.AllowDBNull = false
            Me.columnAcCusInvoiceDBOMID.Unique = true
            Me.columnAcCusInvoiceDBOMID.MaxLength = 40
            Me.columnAcCusInvoiceMID.AllowDBNull = false
            Me.columnAcCusInvoiceMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnParentAcStockID.AllowDBNull = false
            Me.columnParentAcStockID.MaxLength = 40
            Me.columnParentAcStockUOMID.AllowDBNull = false
            Me.columnParentAcStockUOMID.MaxLength = 20
            Me.columnRawMaterialAcStockID.AllowDBNull = false
            Me.columnRawMaterialAcStockID.MaxLength = 40
            Me.columnRawMaterialAcStockUOMID.AllowDBNull = false
            Me.columnRawMaterialAcStockUOMID.MaxLength = 20
            Me.columnRawMaterialQuantity.AllowDBNull = false
            Me.columnStockSerialNumber.MaxLength = 40
            Me.columnAlternativeAcStockID.MaxLength = 40
            Me.columnAlternativeAcStockUOMID.MaxLength = 20
            Me.columnAlternativeStockSerialNumber.MaxLength = 40
            Me.columnCreateBy.MaxLength = 40
            Me.columnEditBy.MaxLength = 40
            Me.columnStamp.AllowDBNull = false
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchItemNo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusInvoiceDBOMRow() As AcCusInvoiceDBOMRow
            Return CType(Me.NewRow,AcCusInvoiceDBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusInvoiceDBOMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusInvoiceDBOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCusInvoiceDBOMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCusInvoiceDBOMRowChanged(Me, New AcCusInvoiceDBOMRowChangeEvent(CType(e.Row,AcCusInvoiceDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCusInvoiceDBOMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCusInvoiceDBOMRowChanging(Me, New AcCusInvoiceDBOMRowChangeEvent(CType(e.Row,AcCusInvoiceDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCusInvoiceDBOMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCusInvoiceDBOMRowDeleted(Me, New AcCusInvoiceDBOMRowChangeEvent(CType(e.Row,AcCusInvoiceDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCusInvoiceDBOMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCusInvoiceDBOMRowDeleting(Me, New AcCusInvoiceDBOMRowChangeEvent(CType(e.Row,AcCusInvoiceDBOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusInvoiceDBOMRow(ByVal row As AcCusInvoiceDBOMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21270AcCusInvoiceMDM = New ims21270AcCusInvoiceMDM()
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
            attribute2.FixedValue = "AcCusInvoiceDBOMDataTable"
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

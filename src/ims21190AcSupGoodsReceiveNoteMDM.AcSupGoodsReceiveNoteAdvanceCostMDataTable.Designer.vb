Option Strict Off
Option Explicit On

Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReceiveNoteAdvanceCostMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupGoodsReceiveNoteAdvanceCostMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupGoodsReceiveNoteAdvanceCostMRow
            Get
                Return CType(Me.Rows(index),AcSupGoodsReceiveNoteAdvanceCostMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostMRowChanging As AcSupGoodsReceiveNoteAdvanceCostMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostMRowChanged As AcSupGoodsReceiveNoteAdvanceCostMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostMRowDeleting As AcSupGoodsReceiveNoteAdvanceCostMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupGoodsReceiveNoteAdvanceCostMRowDeleted As AcSupGoodsReceiveNoteAdvanceCostMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupGoodsReceiveNoteAdvanceCostMRow(ByVal row As AcSupGoodsReceiveNoteAdvanceCostMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupGoodsReceiveNoteAdvanceCostMRow(ByVal AcSupGoodsReceiveNoteAdvanceCostMID As String, ByVal AcSupGoodsReceiveNoteMID As String, ByVal AcCostTypeAdvanceID As String, ByVal ItemAdvanceCostAmount As Decimal, ByVal ItemCurrencyRate As Decimal, ByVal ItemLocalAdvanceCostAmount As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCostTypeAdvanceDesc As String, ByVal CostAdvanceCalculationMethod As String, ByVal IsApplyToAllStock As String) As AcSupGoodsReceiveNoteAdvanceCostMRow
            Dim rowAcSupGoodsReceiveNoteAdvanceCostMRow As AcSupGoodsReceiveNoteAdvanceCostMRow = CType(Me.NewRow,AcSupGoodsReceiveNoteAdvanceCostMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupGoodsReceiveNoteAdvanceCostMID, AcSupGoodsReceiveNoteMID, AcCostTypeAdvanceID, ItemAdvanceCostAmount, ItemCurrencyRate, ItemLocalAdvanceCostAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCostTypeAdvanceDesc, CostAdvanceCalculationMethod, IsApplyToAllStock}
            rowAcSupGoodsReceiveNoteAdvanceCostMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupGoodsReceiveNoteAdvanceCostMRow)
            Return rowAcSupGoodsReceiveNoteAdvanceCostMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupGoodsReceiveNoteAdvanceCostMID(ByVal AcSupGoodsReceiveNoteAdvanceCostMID As String) As AcSupGoodsReceiveNoteAdvanceCostMRow
            Return CType(Me.Rows.Find(New Object() {AcSupGoodsReceiveNoteAdvanceCostMID}),AcSupGoodsReceiveNoteAdvanceCostMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupGoodsReceiveNoteAdvanceCostMDataTable = CType(MyBase.Clone,AcSupGoodsReceiveNoteAdvanceCostMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupGoodsReceiveNoteAdvanceCostMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupGoodsReceiveNoteAdvanceCostMID = MyBase.Columns("AcSupGoodsReceiveNoteAdvanceCostMID")
            Me.columnAcSupGoodsReceiveNoteMID = MyBase.Columns("AcSupGoodsReceiveNoteMID")
            Me.columnAcCostTypeAdvanceID = MyBase.Columns("AcCostTypeAdvanceID")
            Me.columnItemAdvanceCostAmount = MyBase.Columns("ItemAdvanceCostAmount")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemLocalAdvanceCostAmount = MyBase.Columns("ItemLocalAdvanceCostAmount")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCostTypeAdvanceDesc = MyBase.Columns("AcCostTypeAdvanceDesc")
            Me.columnCostAdvanceCalculationMethod = MyBase.Columns("CostAdvanceCalculationMethod")
            Me.columnIsApplyToAllStock = MyBase.Columns("IsApplyToAllStock")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupGoodsReceiveNoteAdvanceCostMID = New Global.System.Data.DataColumn("AcSupGoodsReceiveNoteAdvanceCostMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGoodsReceiveNoteAdvanceCostMID)
            Me.columnAcSupGoodsReceiveNoteMID = New Global.System.Data.DataColumn("AcSupGoodsReceiveNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupGoodsReceiveNoteMID)
            Me.columnAcCostTypeAdvanceID = New Global.System.Data.DataColumn("AcCostTypeAdvanceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostTypeAdvanceID)
            Me.columnItemAdvanceCostAmount = New Global.System.Data.DataColumn("ItemAdvanceCostAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAdvanceCostAmount)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnItemLocalAdvanceCostAmount = New Global.System.Data.DataColumn("ItemLocalAdvanceCostAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalAdvanceCostAmount)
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
            Me.columnAcCostTypeAdvanceDesc = New Global.System.Data.DataColumn("AcCostTypeAdvanceDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostTypeAdvanceDesc)
            Me.columnCostAdvanceCalculationMethod = New Global.System.Data.DataColumn("CostAdvanceCalculationMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostAdvanceCalculationMethod)
            Me.columnIsApplyToAllStock = New Global.System.Data.DataColumn("IsApplyToAllStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsApplyToAllStock)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupInvoiceDSerial", New Global.System.Data.DataColumn() {Me.columnAcSupGoodsReceiveNoteAdvanceCostMID}, true))
            Me.columnAcSupGoodsReceiveNoteAdvanceCostMID.AllowDBNull = false
            Me.columnAcSupGoodsReceiveNoteAdvanceCostMID.Unique = true
            Me.columnAcSupGoodsReceiveNoteAdvanceCostMID.Caption = "Record ID"
            Me.columnAcSupGoodsReceiveNoteAdvanceCostMID.MaxLength = 40
            Me.columnAcSupGoodsReceiveNoteMID.AllowDBNull = false
            Me.columnAcSupGoodsReceiveNoteMID.Caption = "Document Number"
            Me.columnAcSupGoodsReceiveNoteMID.MaxLength = 20
            Me.columnAcCostTypeAdvanceID.AllowDBNull = false
            Me.columnAcCostTypeAdvanceID.Caption = "Advance Cost Type"
            Me.columnItemAdvanceCostAmount.AllowDBNull = false
            Me.columnItemAdvanceCostAmount.Caption = "Advance Cost Amount"
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemLocalAdvanceCostAmount.AllowDBNull = false
            Me.columnItemLocalAdvanceCostAmount.Caption = "Local Advance Cost Amount"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCostTypeAdvanceDesc.Caption = "Cost Description"
            Me.columnAcCostTypeAdvanceDesc.MaxLength = 100
            Me.columnCostAdvanceCalculationMethod.Caption = "Calculation Method"
            Me.columnCostAdvanceCalculationMethod.MaxLength = 20
            Me.columnIsApplyToAllStock.Caption = "Is Apply To All Stock"
            Me.columnIsApplyToAllStock.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupGoodsReceiveNoteAdvanceCostMRow() As AcSupGoodsReceiveNoteAdvanceCostMRow
            Return CType(Me.NewRow,AcSupGoodsReceiveNoteAdvanceCostMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupGoodsReceiveNoteAdvanceCostMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupGoodsReceiveNoteAdvanceCostMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcSupGoodsReceiveNoteAdvanceCostMRowChanged(Me, New AcSupGoodsReceiveNoteAdvanceCostMRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcSupGoodsReceiveNoteAdvanceCostMRowChanging(Me, New AcSupGoodsReceiveNoteAdvanceCostMRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcSupGoodsReceiveNoteAdvanceCostMRowDeleted(Me, New AcSupGoodsReceiveNoteAdvanceCostMRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcSupGoodsReceiveNoteAdvanceCostMRowDeleting(Me, New AcSupGoodsReceiveNoteAdvanceCostMRowChangeEvent(CType(e.Row,AcSupGoodsReceiveNoteAdvanceCostMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupGoodsReceiveNoteAdvanceCostMRow(ByVal row As AcSupGoodsReceiveNoteAdvanceCostMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21190AcSupGoodsReceiveNoteMDM = New ims21190AcSupGoodsReceiveNoteMDM()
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
            attribute2.FixedValue = "AcSupGoodsReceiveNoteAdvanceCostMDataTable"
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

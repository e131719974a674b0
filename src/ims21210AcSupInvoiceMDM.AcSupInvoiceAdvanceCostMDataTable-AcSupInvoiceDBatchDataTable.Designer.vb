Option Strict Off
Option Explicit On

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceAdvanceCostMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupInvoiceAdvanceCostMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceAdvanceCostMRowChanging As AcSupInvoiceAdvanceCostMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceAdvanceCostMRowChanged As AcSupInvoiceAdvanceCostMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceAdvanceCostMRowDeleting As AcSupInvoiceAdvanceCostMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupInvoiceAdvanceCostMRowDeleted As AcSupInvoiceAdvanceCostMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupInvoiceAdvanceCostMRow(ByVal row As AcSupInvoiceAdvanceCostMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupInvoiceAdvanceCostMRow( _
                    ByVal AcSupInvoiceAdvanceCostMID As String,  _
                    ByVal AcSupInvoiceMID As String,  _
                    ByVal AcCostTypeAdvanceID As String,  _
                    ByVal ItemAdvanceCostAmount As Decimal,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemLocalAdvanceCostAmount As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCostTypeAdvanceDesc As String,  _
                    ByVal CostAdvanceCalculationMethod As String,  _
                    ByVal IsApplyToAllStock As String) As AcSupInvoiceAdvanceCostMRow
            Dim rowAcSupInvoiceAdvanceCostMRow As AcSupInvoiceAdvanceCostMRow = CType(Me.NewRow,AcSupInvoiceAdvanceCostMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupInvoiceAdvanceCostMID, AcSupInvoiceMID, AcCostTypeAdvanceID, ItemAdvanceCostAmount, ItemCurrencyRate, ItemLocalAdvanceCostAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCostTypeAdvanceDesc, CostAdvanceCalculationMethod, IsApplyToAllStock}
            rowAcSupInvoiceAdvanceCostMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupInvoiceAdvanceCostMRow)
            Return rowAcSupInvoiceAdvanceCostMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupInvoiceAdvanceCostMID(ByVal AcSupInvoiceAdvanceCostMID As String) As AcSupInvoiceAdvanceCostMRow
            Return CType(Me.Rows.Find(New Object() {AcSupInvoiceAdvanceCostMID}),AcSupInvoiceAdvanceCostMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupInvoiceAdvanceCostMDataTable = CType(MyBase.Clone,AcSupInvoiceAdvanceCostMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupInvoiceAdvanceCostMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupInvoiceAdvanceCostMID = MyBase.Columns("AcSupInvoiceAdvanceCostMID")
            Me.columnAcSupInvoiceMID = MyBase.Columns("AcSupInvoiceMID")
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
            Me.columnAcSupInvoiceAdvanceCostMID = New Global.System.Data.DataColumn("AcSupInvoiceAdvanceCostMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupInvoiceAdvanceCostMID)
            Me.columnAcSupInvoiceMID = New Global.System.Data.DataColumn("AcSupInvoiceMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupInvoiceMID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupInvoiceDSerial", New Global.System.Data.DataColumn() {Me.columnAcSupInvoiceAdvanceCostMID}, true))
            Me.columnAcSupInvoiceAdvanceCostMID.AllowDBNull = false
            Me.columnAcSupInvoiceAdvanceCostMID.Unique = true
            Me.columnAcSupInvoiceAdvanceCostMID.Caption = "Record ID"
            Me.columnAcSupInvoiceAdvanceCostMID.MaxLength = 40
            Me.columnAcSupInvoiceMID.AllowDBNull = false
            Me.columnAcSupInvoiceMID.Caption = "Document Number"
            Me.columnAcSupInvoiceMID.MaxLength = 20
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
        Public Function NewAcSupInvoiceAdvanceCostMRow() As AcSupInvoiceAdvanceCostMRow
            Return CType(Me.NewRow,AcSupInvoiceAdvanceCostMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupInvoiceAdvanceCostMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupInvoiceAdvanceCostMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSupInvoiceAdvanceCostMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceAdvanceCostMRowChanged(Me, New AcSupInvoiceAdvanceCostMRowChangeEvent(CType(e.Row,AcSupInvoiceAdvanceCostMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupInvoiceAdvanceCostMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceAdvanceCostMRowChanging(Me, New AcSupInvoiceAdvanceCostMRowChangeEvent(CType(e.Row,AcSupInvoiceAdvanceCostMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupInvoiceAdvanceCostMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceAdvanceCostMRowDeleted(Me, New AcSupInvoiceAdvanceCostMRowChangeEvent(CType(e.Row,AcSupInvoiceAdvanceCostMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupInvoiceAdvanceCostMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupInvoiceAdvanceCostMRowDeleting(Me, New AcSupInvoiceAdvanceCostMRowChangeEvent(CType(e.Row,AcSupInvoiceAdvanceCostMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupInvoiceAdvanceCostMRow(ByVal row As AcSupInvoiceAdvanceCostMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21210AcSupInvoiceMDM = New ims21210AcSupInvoiceMDM()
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
            attribute2.FixedValue = "AcSupInvoiceAdvanceCostMDataTable"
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
    Partial Public Class AcSupInvoiceDBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupInvoiceDBatchRow)
        
        Private columnAcSupInvoiceDBatchID As Global.System.Data.DataColumn
        
        Private columnAcSupInvoiceMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnStockBatchNumber As Global.System.Data.DataColumn
        
        Private columnItemQuantity As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnItemRemark2 As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnMatchIsActive As Global.System.Data.DataColumn
        
        Private columnMatchType As Global.System.Data.DataColumn
        
        Private columnMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnMatchItemNo As Global.System.Data.DataColumn
        
        Private columnStockBatchAdmissionDate As Global.System.Data.DataColumn
        
        Private columnStockBatchExpiryDate As Global.System.Data.DataColumn
        
        Private columnStockBatchManufactureDate As Global.System.Data.DataColumn
        
        Private columnRemark1 As Global.System.Data.DataColumn
        
        Private columnRemark2 As Global.System.Data.DataColumn
        
        Private columnRemark3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupInvoiceDBatch"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class

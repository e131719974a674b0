Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteAdvanceCostDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteAdvanceCostDRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAdvanceCostDRowDeleting As AcSupCreditNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAdvanceCostDRowDeleted As AcSupCreditNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupCreditNoteAdvanceCostDRow(ByVal row As AcSupCreditNoteAdvanceCostDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupCreditNoteAdvanceCostDRow( _
                    ByVal AcSupCreditNoteAdvanceCostDID As String,  _
                    ByVal AcCostTypeAdvanceID As String,  _
                    ByVal AcSupCreditNoteMID As String,  _
                    ByVal ItemAdvanceCostAmount As Decimal,  _
                    ByVal ItemLocalAdvanceCostAmount As Decimal,  _
                    ByVal ItemNo As Integer,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String) As AcSupCreditNoteAdvanceCostDRow
            Dim rowAcSupCreditNoteAdvanceCostDRow As AcSupCreditNoteAdvanceCostDRow = CType(Me.NewRow,AcSupCreditNoteAdvanceCostDRow)
            Dim columnValuesArray() As Object = New Object() {AcSupCreditNoteAdvanceCostDID, AcCostTypeAdvanceID, AcSupCreditNoteMID, ItemAdvanceCostAmount, ItemLocalAdvanceCostAmount, ItemNo, AcStockID, AcStockUOMID}
            rowAcSupCreditNoteAdvanceCostDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupCreditNoteAdvanceCostDRow)
            Return rowAcSupCreditNoteAdvanceCostDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupCreditNoteAdvanceCostDID(ByVal AcSupCreditNoteAdvanceCostDID As String) As AcSupCreditNoteAdvanceCostDRow
            Return CType(Me.Rows.Find(New Object() {AcSupCreditNoteAdvanceCostDID}),AcSupCreditNoteAdvanceCostDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupCreditNoteAdvanceCostDDataTable = CType(MyBase.Clone,AcSupCreditNoteAdvanceCostDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupCreditNoteAdvanceCostDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupCreditNoteAdvanceCostDID = MyBase.Columns("AcSupCreditNoteAdvanceCostDID")
            Me.columnAcCostTypeAdvanceID = MyBase.Columns("AcCostTypeAdvanceID")
            Me.columnAcSupCreditNoteMID = MyBase.Columns("AcSupCreditNoteMID")
            Me.columnItemAdvanceCostAmount = MyBase.Columns("ItemAdvanceCostAmount")
            Me.columnItemLocalAdvanceCostAmount = MyBase.Columns("ItemLocalAdvanceCostAmount")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupCreditNoteAdvanceCostDID = New Global.System.Data.DataColumn("AcSupCreditNoteAdvanceCostDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupCreditNoteAdvanceCostDID)
            Me.columnAcCostTypeAdvanceID = New Global.System.Data.DataColumn("AcCostTypeAdvanceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCostTypeAdvanceID)
            Me.columnAcSupCreditNoteMID = New Global.System.Data.DataColumn("AcSupCreditNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupCreditNoteMID)
            Me.columnItemAdvanceCostAmount = New Global.System.Data.DataColumn("ItemAdvanceCostAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAdvanceCostAmount)
            Me.columnItemLocalAdvanceCostAmount = New Global.System.Data.DataColumn("ItemLocalAdvanceCostAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalAdvanceCostAmount)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupInvoiceDSerial", New Global.System.Data.DataColumn() {Me.columnAcSupCreditNoteAdvanceCostDID}, true))
            Me.columnAcSupCreditNoteAdvanceCostDID.AllowDBNull = false
            Me.columnAcSupCreditNoteAdvanceCostDID.Unique = true
            Me.columnAcSupCreditNoteAdvanceCostDID.Caption = "Record ID"
            Me.columnAcSupCreditNoteAdvanceCostDID.MaxLength = 40
            Me.columnAcCostTypeAdvanceID.AllowDBNull = false
            Me.columnAcCostTypeAdvanceID.Caption = "Advance Cost Type"
            Me.columnAcSupCreditNoteMID.AllowDBNull = false
            Me.columnAcSupCreditNoteMID.Caption = "Document Number"
            Me.columnAcSupCreditNoteMID.MaxLength = 20
            Me.columnItemAdvanceCostAmount.AllowDBNull = false
            Me.columnItemAdvanceCostAmount.Caption = "Advance Cost Amount"
            Me.columnItemLocalAdvanceCostAmount.AllowDBNull = false
            Me.columnItemLocalAdvanceCostAmount.Caption = "Local Advance Cost Amount"
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupCreditNoteAdvanceCostDRow() As AcSupCreditNoteAdvanceCostDRow
            Return CType(Me.NewRow,AcSupCreditNoteAdvanceCostDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupCreditNoteAdvanceCostDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupCreditNoteAdvanceCostDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSupCreditNoteAdvanceCostDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteAdvanceCostDRowChanged(Me, New AcSupCreditNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupCreditNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupCreditNoteAdvanceCostDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteAdvanceCostDRowChanging(Me, New AcSupCreditNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupCreditNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupCreditNoteAdvanceCostDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteAdvanceCostDRowDeleted(Me, New AcSupCreditNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupCreditNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupCreditNoteAdvanceCostDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteAdvanceCostDRowDeleting(Me, New AcSupCreditNoteAdvanceCostDRowChangeEvent(CType(e.Row,AcSupCreditNoteAdvanceCostDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupCreditNoteAdvanceCostDRow(ByVal row As AcSupCreditNoteAdvanceCostDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21220AcSupCreditNoteMDM = New ims21220AcSupCreditNoteMDM()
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
            attribute2.FixedValue = "AcSupCreditNoteAdvanceCostDDataTable"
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
    Partial Public Class AcSupCreditNoteAdvanceCostMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteAdvanceCostMRow)
        
        Private columnAcSupCreditNoteAdvanceCostMID As Global.System.Data.DataColumn
        
        Private columnAcSupCreditNoteMID As Global.System.Data.DataColumn
        
        Private columnAcCostTypeAdvanceID As Global.System.Data.DataColumn
        
        Private columnItemAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnItemCurrencyRate As Global.System.Data.DataColumn
        
        Private columnItemLocalAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCostTypeAdvanceDesc As Global.System.Data.DataColumn
        
        Private columnCostAdvanceCalculationMethod As Global.System.Data.DataColumn
        
        Private columnIsApplyToAllStock As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupCreditNoteAdvanceCostM"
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
        Public ReadOnly Property AcSupCreditNoteAdvanceCostMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteAdvanceCostMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupCreditNoteMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCostTypeAdvanceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostTypeAdvanceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemAdvanceCostAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemAdvanceCostAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemCurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCurrencyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemLocalAdvanceCostAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalAdvanceCostAmount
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
        Public ReadOnly Property AcCostTypeAdvanceDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCostTypeAdvanceDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostAdvanceCalculationMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostAdvanceCalculationMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsApplyToAllStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsApplyToAllStock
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupCreditNoteAdvanceCostMRow
            Get
                Return CType(Me.Rows(index),AcSupCreditNoteAdvanceCostMRow)
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPostingSupCreditNoteDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPostingSupCreditNoteRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnIsPostMatching As Global.System.Data.DataColumn
        
        Private columnIsPostStatement As Global.System.Data.DataColumn
        
        Private columnIsPostAccount As Global.System.Data.DataColumn
        
        Private columnIsPostAccountGST As Global.System.Data.DataColumn
        
        Private columnIsPostGST As Global.System.Data.DataColumn
        
        Private columnIsPostStock As Global.System.Data.DataColumn
        
        Private columnProcessDate As Global.System.Data.DataColumn
        
        Private columnProcessDateTime As Global.System.Data.DataColumn
        
        Private columnIsError As Global.System.Data.DataColumn
        
        Private columnIsPostEInvoice As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPostingSupCreditNoteRowDeleted As AcPostingSupCreditNoteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPostingSupCreditNoteRow(ByVal row As AcPostingSupCreditNoteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPostingSupCreditNoteRow(ByVal DocumentNo As String, ByVal IsPostMatching As String, ByVal IsPostStatement As String, ByVal IsPostAccount As String, ByVal IsPostAccountGST As String, ByVal IsPostGST As String, ByVal IsPostStock As String, ByVal ProcessDate As Date, ByVal ProcessDateTime As Date, ByVal IsError As String, ByVal IsPostEInvoice As String) As AcPostingSupCreditNoteRow
            Dim rowAcPostingSupCreditNoteRow As AcPostingSupCreditNoteRow = CType(Me.NewRow,AcPostingSupCreditNoteRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, IsPostMatching, IsPostStatement, IsPostAccount, IsPostAccountGST, IsPostGST, IsPostStock, ProcessDate, ProcessDateTime, IsError, IsPostEInvoice}
            rowAcPostingSupCreditNoteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPostingSupCreditNoteRow)
            Return rowAcPostingSupCreditNoteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As AcPostingSupCreditNoteRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),AcPostingSupCreditNoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPostingSupCreditNoteDataTable = CType(MyBase.Clone,AcPostingSupCreditNoteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPostingSupCreditNoteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnIsPostMatching = MyBase.Columns("IsPostMatching")
            Me.columnIsPostStatement = MyBase.Columns("IsPostStatement")
            Me.columnIsPostAccount = MyBase.Columns("IsPostAccount")
            Me.columnIsPostAccountGST = MyBase.Columns("IsPostAccountGST")
            Me.columnIsPostGST = MyBase.Columns("IsPostGST")
            Me.columnIsPostStock = MyBase.Columns("IsPostStock")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnProcessDateTime = MyBase.Columns("ProcessDateTime")
            Me.columnIsError = MyBase.Columns("IsError")
            Me.columnIsPostEInvoice = MyBase.Columns("IsPostEInvoice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnIsPostMatching = New Global.System.Data.DataColumn("IsPostMatching", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostMatching)
            Me.columnIsPostStatement = New Global.System.Data.DataColumn("IsPostStatement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostStatement)
            Me.columnIsPostAccount = New Global.System.Data.DataColumn("IsPostAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostAccount)
            Me.columnIsPostAccountGST = New Global.System.Data.DataColumn("IsPostAccountGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostAccountGST)
            Me.columnIsPostGST = New Global.System.Data.DataColumn("IsPostGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostGST)
            Me.columnIsPostStock = New Global.System.Data.DataColumn("IsPostStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostStock)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnProcessDateTime = New Global.System.Data.DataColumn("ProcessDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDateTime)
            Me.columnIsError = New Global.System.Data.DataColumn("IsError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsError)
            Me.columnIsPostEInvoice = New Global.System.Data.DataColumn("IsPostEInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostEInvoice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusInvoiceMemberPoint", New Global.System.Data.DataColumn() {Me.columnDocumentNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Unique = true
            Me.columnDocumentNo.MaxLength = 40
            Me.columnIsPostMatching.AllowDBNull = false
            Me.columnIsPostMatching.MaxLength = 1
            Me.columnIsPostStatement.AllowDBNull = false
            Me.columnIsPostStatement.MaxLength = 1
            Me.columnIsPostAccount.AllowDBNull = false
            Me.columnIsPostAccount.MaxLength = 1
            Me.columnIsPostAccountGST.AllowDBNull = false
            Me.columnIsPostAccountGST.MaxLength = 1
            Me.columnIsPostGST.AllowDBNull = false
            Me.columnIsPostGST.MaxLength = 1
            Me.columnIsPostStock.AllowDBNull = false
            Me.columnIsPostStock.MaxLength = 1
            Me.columnProcessDate.AllowDBNull = false
            Me.columnProcessDateTime.AllowDBNull = false
            Me.columnIsError.AllowDBNull = false
            Me.columnIsError.MaxLength = 1
            Me.columnIsPostEInvoice.AllowDBNull = false
            Me.columnIsPostEInvoice.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPostingSupCreditNoteRow() As AcPostingSupCreditNoteRow
            Return CType(Me.NewRow,AcPostingSupCreditNoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPostingSupCreditNoteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPostingSupCreditNoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPostingSupCreditNoteRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPostingSupCreditNoteRowChanged(Me, New AcPostingSupCreditNoteRowChangeEvent(CType(e.Row,AcPostingSupCreditNoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPostingSupCreditNoteRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPostingSupCreditNoteRowChanging(Me, New AcPostingSupCreditNoteRowChangeEvent(CType(e.Row,AcPostingSupCreditNoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPostingSupCreditNoteRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPostingSupCreditNoteRowDeleted(Me, New AcPostingSupCreditNoteRowChangeEvent(CType(e.Row,AcPostingSupCreditNoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPostingSupCreditNoteRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPostingSupCreditNoteRowDeleting(Me, New AcPostingSupCreditNoteRowChangeEvent(CType(e.Row,AcPostingSupCreditNoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPostingSupCreditNoteRow(ByVal row As AcPostingSupCreditNoteRow)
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
            attribute2.FixedValue = "AcPostingSupCreditNoteDataTable"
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
    Partial Public Class AcSupCreditNoteAdvanceCostDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteAdvanceCostDRow)
        
        Private columnAcSupCreditNoteAdvanceCostDID As Global.System.Data.DataColumn
        
        Private columnAcCostTypeAdvanceID As Global.System.Data.DataColumn
        
        Private columnAcSupCreditNoteMID As Global.System.Data.DataColumn
        
        Private columnItemAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnItemLocalAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupCreditNoteAdvanceCostD"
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
        Public ReadOnly Property AcSupCreditNoteAdvanceCostDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteAdvanceCostDID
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
        Public ReadOnly Property AcSupCreditNoteMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteMID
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
        Public ReadOnly Property ItemLocalAdvanceCostAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalAdvanceCostAmount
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
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupCreditNoteAdvanceCostDRow
            Get
                Return CType(Me.Rows(index),AcSupCreditNoteAdvanceCostDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAdvanceCostDRowChanging As AcSupCreditNoteAdvanceCostDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAdvanceCostDRowChanged As AcSupCreditNoteAdvanceCostDRowChangeEventHandler
        
    End Class
    
End Class

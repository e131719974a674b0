Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPostingCusInvoiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPostingCusInvoiceRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnIsPostMatching As Global.System.Data.DataColumn
        
        Private columnIsPostStatement As Global.System.Data.DataColumn
        
        Private columnIsPostAccount As Global.System.Data.DataColumn
        
        Private columnIsPostAccountGST As Global.System.Data.DataColumn
        
        Private columnIsPostGST As Global.System.Data.DataColumn
        
        Private columnIsPostMemberPoint As Global.System.Data.DataColumn
        
        Private columnIsPostStock As Global.System.Data.DataColumn
        
        Private columnIsPostStockAutoBOM As Global.System.Data.DataColumn
        
        Private columnProcessDate As Global.System.Data.DataColumn
        
        Private columnProcessDateTime As Global.System.Data.DataColumn
        
        Private columnIsError As Global.System.Data.DataColumn
        
        Private columnIsPostEInvoice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPostingCusInvoice"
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
        Public ReadOnly Property DocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostMatchingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostMatching
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostStatementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostStatement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostAccountGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostAccountGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostMemberPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostMemberPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostStockAutoBOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostStockAutoBOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostEInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPostEInvoice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPostingCusInvoiceRow
            Get
                Return CType(Me.Rows(index),AcPostingCusInvoiceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPostingCusInvoiceRowChanging As AcPostingCusInvoiceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPostingCusInvoiceRowChanged As AcPostingCusInvoiceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPostingCusInvoiceRowDeleting As AcPostingCusInvoiceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPostingCusInvoiceRowDeleted As AcPostingCusInvoiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPostingCusInvoiceRow(ByVal row As AcPostingCusInvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPostingCusInvoiceRow( _
                    ByVal DocumentNo As String,  _
                    ByVal IsPostMatching As String,  _
                    ByVal IsPostStatement As String,  _
                    ByVal IsPostAccount As String,  _
                    ByVal IsPostAccountGST As String,  _
                    ByVal IsPostGST As String,  _
                    ByVal IsPostMemberPoint As String,  _
                    ByVal IsPostStock As String,  _
                    ByVal IsPostStockAutoBOM As String,  _
                    ByVal ProcessDate As Date,  _
                    ByVal ProcessDateTime As Date,  _
                    ByVal IsError As String,  _
                    ByVal IsPostEInvoice As String) As AcPostingCusInvoiceRow
            Dim rowAcPostingCusInvoiceRow As AcPostingCusInvoiceRow = CType(Me.NewRow,AcPostingCusInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, IsPostMatching, IsPostStatement, IsPostAccount, IsPostAccountGST, IsPostGST, IsPostMemberPoint, IsPostStock, IsPostStockAutoBOM, ProcessDate, ProcessDateTime, IsError, IsPostEInvoice}
            rowAcPostingCusInvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPostingCusInvoiceRow)
            Return rowAcPostingCusInvoiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNo(ByVal DocumentNo As String) As AcPostingCusInvoiceRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo}),AcPostingCusInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPostingCusInvoiceDataTable = CType(MyBase.Clone,AcPostingCusInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPostingCusInvoiceDataTable()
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
            Me.columnIsPostMemberPoint = MyBase.Columns("IsPostMemberPoint")
            Me.columnIsPostStock = MyBase.Columns("IsPostStock")
            Me.columnIsPostStockAutoBOM = MyBase.Columns("IsPostStockAutoBOM")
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
            Me.columnIsPostMemberPoint = New Global.System.Data.DataColumn("IsPostMemberPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostMemberPoint)
            Me.columnIsPostStock = New Global.System.Data.DataColumn("IsPostStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostStock)
            Me.columnIsPostStockAutoBOM = New Global.System.Data.DataColumn("IsPostStockAutoBOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPostStockAutoBOM)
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
            Me.columnIsPostMemberPoint.AllowDBNull = false
            Me.columnIsPostMemberPoint.MaxLength = 1
            Me.columnIsPostStock.AllowDBNull = false
            Me.columnIsPostStock.MaxLength = 1
            Me.columnIsPostStockAutoBOM.AllowDBNull = false
            Me.columnIsPostStockAutoBOM.MaxLength = 1
            Me.columnProcessDate.AllowDBNull = false
            Me.columnProcessDateTime.AllowDBNull = false
            Me.columnIsError.AllowDBNull = false
            Me.columnIsError.MaxLength = 1
            Me.columnIsPostEInvoice.AllowDBNull = false
            Me.columnIsPostEInvoice.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPostingCusInvoiceRow() As AcPostingCusInvoiceRow
            Return CType(Me.NewRow,AcPostingCusInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPostingCusInvoiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPostingCusInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPostingCusInvoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPostingCusInvoiceRowChanged(Me, New AcPostingCusInvoiceRowChangeEvent(CType(e.Row,AcPostingCusInvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPostingCusInvoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPostingCusInvoiceRowChanging(Me, New AcPostingCusInvoiceRowChangeEvent(CType(e.Row,AcPostingCusInvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPostingCusInvoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPostingCusInvoiceRowDeleted(Me, New AcPostingCusInvoiceRowChangeEvent(CType(e.Row,AcPostingCusInvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPostingCusInvoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPostingCusInvoiceRowDeleting(Me, New AcPostingCusInvoiceRowChangeEvent(CType(e.Row,AcPostingCusInvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPostingCusInvoiceRow(ByVal row As AcPostingCusInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

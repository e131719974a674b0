Partial Public Class ims24610AcNotice2GoApproverUserMultipleAsDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcNotice2GoStoreUserApprovalDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcNotice2GoStoreUserApprovalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcNotice2GoStoreUserApprovalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcNotice2GoStoreUserApprovalId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcNotice2GoUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcNotice2GoUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcNotificationApprovalUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcNotificationApprovalUserID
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
        Public ReadOnly Property AcSubCompPOSUpdateRegIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSubCompPOSUpdateRegID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatabaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatabaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequesterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequesterName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSubCompApproverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSubCompApprover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestorPosUserCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestorPosUserCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcNotice2GoStoreUserApprovalRow
            Get
                Return CType(Me.Rows(index),AcNotice2GoStoreUserApprovalRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreUserApprovalRowChanging As AcNotice2GoStoreUserApprovalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreUserApprovalRowChanged As AcNotice2GoStoreUserApprovalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreUserApprovalRowDeleting As AcNotice2GoStoreUserApprovalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreUserApprovalRowDeleted As AcNotice2GoStoreUserApprovalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcNotice2GoStoreUserApprovalRow(ByVal row As AcNotice2GoStoreUserApprovalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcNotice2GoStoreUserApprovalRow(ByVal AcNotice2GoStoreUserApprovalId As String, ByVal AcNotice2GoUserID As String, ByVal AcNotificationApprovalUserID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcSubCompPOSUpdateRegID As String, ByVal DatabaseName As String, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal RequesterName As String, ByVal ApprovalName As String, ByVal IsSubCompApprover As String, ByVal RequestorPosUserCode As String) As AcNotice2GoStoreUserApprovalRow
            Dim rowAcNotice2GoStoreUserApprovalRow As AcNotice2GoStoreUserApprovalRow = CType(Me.NewRow,AcNotice2GoStoreUserApprovalRow)
            Dim columnValuesArray() As Object = New Object() {AcNotice2GoStoreUserApprovalId, AcNotice2GoUserID, AcNotificationApprovalUserID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSubCompPOSUpdateRegID, DatabaseName, AcCompanyID, AcCompanyName, RequesterName, ApprovalName, IsSubCompApprover, RequestorPosUserCode}
            rowAcNotice2GoStoreUserApprovalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcNotice2GoStoreUserApprovalRow)
            Return rowAcNotice2GoStoreUserApprovalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcNotice2GoStoreUserApprovalId(ByVal AcNotice2GoStoreUserApprovalId As String) As AcNotice2GoStoreUserApprovalRow
            Return CType(Me.Rows.Find(New Object() {AcNotice2GoStoreUserApprovalId}),AcNotice2GoStoreUserApprovalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcNotice2GoStoreUserApprovalDataTable = CType(MyBase.Clone,AcNotice2GoStoreUserApprovalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcNotice2GoStoreUserApprovalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcNotice2GoStoreUserApprovalId = MyBase.Columns("AcNotice2GoStoreUserApprovalId")
            Me.columnAcNotice2GoUserID = MyBase.Columns("AcNotice2GoUserID")
            Me.columnAcNotificationApprovalUserID = MyBase.Columns("AcNotificationApprovalUserID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcSubCompPOSUpdateRegID = MyBase.Columns("AcSubCompPOSUpdateRegID")
            Me.columnDatabaseName = MyBase.Columns("DatabaseName")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnRequesterName = MyBase.Columns("RequesterName")
            Me.columnApprovalName = MyBase.Columns("ApprovalName")
            Me.columnIsSubCompApprover = MyBase.Columns("IsSubCompApprover")
            Me.columnRequestorPosUserCode = MyBase.Columns("RequestorPosUserCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcNotice2GoStoreUserApprovalId = New Global.System.Data.DataColumn("AcNotice2GoStoreUserApprovalId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotice2GoStoreUserApprovalId)
            Me.columnAcNotice2GoUserID = New Global.System.Data.DataColumn("AcNotice2GoUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotice2GoUserID)
            Me.columnAcNotificationApprovalUserID = New Global.System.Data.DataColumn("AcNotificationApprovalUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotificationApprovalUserID)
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
            Me.columnAcSubCompPOSUpdateRegID = New Global.System.Data.DataColumn("AcSubCompPOSUpdateRegID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSubCompPOSUpdateRegID)
            Me.columnDatabaseName = New Global.System.Data.DataColumn("DatabaseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabaseName)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnRequesterName = New Global.System.Data.DataColumn("RequesterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequesterName)
            Me.columnApprovalName = New Global.System.Data.DataColumn("ApprovalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalName)
            Me.columnIsSubCompApprover = New Global.System.Data.DataColumn("IsSubCompApprover", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSubCompApprover)
            Me.columnRequestorPosUserCode = New Global.System.Data.DataColumn("RequestorPosUserCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestorPosUserCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcNotice2GoStoreUserApprovalId}, true))
            Me.columnAcNotice2GoStoreUserApprovalId.AllowDBNull = false
            Me.columnAcNotice2GoStoreUserApprovalId.Unique = true
            Me.columnAcNotice2GoStoreUserApprovalId.MaxLength = 40
            Me.columnAcNotice2GoUserID.MaxLength = 40
            Me.columnAcNotificationApprovalUserID.AllowDBNull = false
            Me.columnAcNotificationApprovalUserID.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcSubCompPOSUpdateRegID.MaxLength = 40
            Me.columnDatabaseName.MaxLength = 200
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnRequesterName.MaxLength = 100
            Me.columnApprovalName.MaxLength = 100
            Me.columnIsSubCompApprover.MaxLength = 1
            Me.columnRequestorPosUserCode.Caption = "Requestor POS Usercode"
            Me.columnRequestorPosUserCode.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcNotice2GoStoreUserApprovalRow() As AcNotice2GoStoreUserApprovalRow
            Return CType(Me.NewRow,AcNotice2GoStoreUserApprovalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcNotice2GoStoreUserApprovalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcNotice2GoStoreUserApprovalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcNotice2GoStoreUserApprovalRowChanged(Me, New AcNotice2GoStoreUserApprovalRowChangeEvent(CType(e.Row,AcNotice2GoStoreUserApprovalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcNotice2GoStoreUserApprovalRowChanging(Me, New AcNotice2GoStoreUserApprovalRowChangeEvent(CType(e.Row,AcNotice2GoStoreUserApprovalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcNotice2GoStoreUserApprovalRowDeleted(Me, New AcNotice2GoStoreUserApprovalRowChangeEvent(CType(e.Row,AcNotice2GoStoreUserApprovalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcNotice2GoStoreUserApprovalRowDeleting(Me, New AcNotice2GoStoreUserApprovalRowChangeEvent(CType(e.Row,AcNotice2GoStoreUserApprovalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcNotice2GoStoreUserApprovalRow(ByVal row As AcNotice2GoStoreUserApprovalRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

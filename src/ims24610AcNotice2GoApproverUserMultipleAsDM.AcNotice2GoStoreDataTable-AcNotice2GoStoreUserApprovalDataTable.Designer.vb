Option Strict Off
Option Explicit On

Partial Public Class ims24610AcNotice2GoApproverUserMultipleAsDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcNotice2GoStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcNotice2GoStoreRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowChanged As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowDeleting As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcNotice2GoStoreRowDeleted As AcNotice2GoStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcNotice2GoStoreRow(ByVal row As AcNotice2GoStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcNotice2GoStoreRow( _
                    ByVal AcNotice2GoStoreID As String,  _
                    ByVal AcNotice2GoStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal Notice2GoBaseUrl As String,  _
                    ByVal Notice2GoNewUserEndPoint As String,  _
                    ByVal Notice2GoEditUserEndPoint As String,  _
                    ByVal Notice2GoRemoveUserEndPoint As String,  _
                    ByVal Notice2GoSendNotificationEndPoint As String,  _
                    ByVal Notice2GoGetNotificationResultEndPoint As String,  _
                    ByVal Notice2GoClientID As String,  _
                    ByVal Notice2GoClientSecret As String,  _
                    ByVal Notice2GoTenantId As String,  _
                    ByVal IsActive As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal ParentDBName As String) As AcNotice2GoStoreRow
            Dim rowAcNotice2GoStoreRow As AcNotice2GoStoreRow = CType(Me.NewRow,AcNotice2GoStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcNotice2GoStoreID, AcNotice2GoStoreDesc, AcCompanyID, Notice2GoBaseUrl, Notice2GoNewUserEndPoint, Notice2GoEditUserEndPoint, Notice2GoRemoveUserEndPoint, Notice2GoSendNotificationEndPoint, Notice2GoGetNotificationResultEndPoint, Notice2GoClientID, Notice2GoClientSecret, Notice2GoTenantId, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp, ParentDBName}
            rowAcNotice2GoStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcNotice2GoStoreRow)
            Return rowAcNotice2GoStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcNotice2GoStoreID(ByVal AcNotice2GoStoreID As String) As AcNotice2GoStoreRow
            Return CType(Me.Rows.Find(New Object() {AcNotice2GoStoreID}),AcNotice2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcNotice2GoStoreDataTable = CType(MyBase.Clone,AcNotice2GoStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcNotice2GoStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcNotice2GoStoreID = MyBase.Columns("AcNotice2GoStoreID")
            Me.columnAcNotice2GoStoreDesc = MyBase.Columns("AcNotice2GoStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnNotice2GoBaseUrl = MyBase.Columns("Notice2GoBaseUrl")
            Me.columnNotice2GoNewUserEndPoint = MyBase.Columns("Notice2GoNewUserEndPoint")
            Me.columnNotice2GoEditUserEndPoint = MyBase.Columns("Notice2GoEditUserEndPoint")
            Me.columnNotice2GoRemoveUserEndPoint = MyBase.Columns("Notice2GoRemoveUserEndPoint")
            Me.columnNotice2GoSendNotificationEndPoint = MyBase.Columns("Notice2GoSendNotificationEndPoint")
            Me.columnNotice2GoGetNotificationResultEndPoint = MyBase.Columns("Notice2GoGetNotificationResultEndPoint")
            Me.columnNotice2GoClientID = MyBase.Columns("Notice2GoClientID")
            Me.columnNotice2GoClientSecret = MyBase.Columns("Notice2GoClientSecret")
            Me.columnNotice2GoTenantId = MyBase.Columns("Notice2GoTenantId")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnParentDBName = MyBase.Columns("ParentDBName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcNotice2GoStoreID = New Global.System.Data.DataColumn("AcNotice2GoStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotice2GoStoreID)
            Me.columnAcNotice2GoStoreDesc = New Global.System.Data.DataColumn("AcNotice2GoStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcNotice2GoStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnNotice2GoBaseUrl = New Global.System.Data.DataColumn("Notice2GoBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoBaseUrl)
            Me.columnNotice2GoNewUserEndPoint = New Global.System.Data.DataColumn("Notice2GoNewUserEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoNewUserEndPoint)
            Me.columnNotice2GoEditUserEndPoint = New Global.System.Data.DataColumn("Notice2GoEditUserEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoEditUserEndPoint)
            Me.columnNotice2GoRemoveUserEndPoint = New Global.System.Data.DataColumn("Notice2GoRemoveUserEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoRemoveUserEndPoint)
            Me.columnNotice2GoSendNotificationEndPoint = New Global.System.Data.DataColumn("Notice2GoSendNotificationEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoSendNotificationEndPoint)
            Me.columnNotice2GoGetNotificationResultEndPoint = New Global.System.Data.DataColumn("Notice2GoGetNotificationResultEndPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoGetNotificationResultEndPoint)
            Me.columnNotice2GoClientID = New Global.System.Data.DataColumn("Notice2GoClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoClientID)
            Me.columnNotice2GoClientSecret = New Global.System.Data.DataColumn("Notice2GoClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoClientSecret)
            Me.columnNotice2GoTenantId = New Global.System.Data.DataColumn("Notice2GoTenantId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotice2GoTenantId)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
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
            Me.columnParentDBName = New Global.System.Data.DataColumn("ParentDBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentDBName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcNotice2GoStoreID}, true))
            Me.columnAcNotice2GoStoreID.AllowDBNull = false
            Me.columnAcNotice2GoStoreID.Unique = true
            Me.columnAcNotice2GoStoreID.MaxLength = 40
            Me.columnAcNotice2GoStoreDesc.AllowDBNull = false
            Me.columnAcNotice2GoStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnNotice2GoBaseUrl.AllowDBNull = false
            Me.columnNotice2GoBaseUrl.MaxLength = 1000
            Me.columnNotice2GoNewUserEndPoint.AllowDBNull = false
            Me.columnNotice2GoNewUserEndPoint.MaxLength = 500
            Me.columnNotice2GoEditUserEndPoint.AllowDBNull = false
            Me.columnNotice2GoEditUserEndPoint.MaxLength = 500
            Me.columnNotice2GoRemoveUserEndPoint.AllowDBNull = false
            Me.columnNotice2GoRemoveUserEndPoint.MaxLength = 500
            Me.columnNotice2GoSendNotificationEndPoint.AllowDBNull = false
            Me.columnNotice2GoSendNotificationEndPoint.MaxLength = 500
            Me.columnNotice2GoGetNotificationResultEndPoint.AllowDBNull = false
            Me.columnNotice2GoGetNotificationResultEndPoint.MaxLength = 500
            Me.columnNotice2GoClientID.AllowDBNull = false
            Me.columnNotice2GoClientID.MaxLength = 350
            Me.columnNotice2GoClientSecret.AllowDBNull = false
            Me.columnNotice2GoClientSecret.MaxLength = 20
            Me.columnNotice2GoTenantId.AllowDBNull = false
            Me.columnNotice2GoTenantId.MaxLength = 40
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnParentDBName.Caption = "Owner Database"
            Me.columnParentDBName.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcNotice2GoStoreRow() As AcNotice2GoStoreRow
            Return CType(Me.NewRow,AcNotice2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcNotice2GoStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcNotice2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcNotice2GoStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowChanged(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcNotice2GoStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowChanging(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcNotice2GoStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowDeleted(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcNotice2GoStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcNotice2GoStoreRowDeleting(Me, New AcNotice2GoStoreRowChangeEvent(CType(e.Row,AcNotice2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcNotice2GoStoreRow(ByVal row As AcNotice2GoStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24610AcNotice2GoApproverUserMultipleAsDM = New ims24610AcNotice2GoApproverUserMultipleAsDM()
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
            attribute2.FixedValue = "AcNotice2GoStoreDataTable"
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
    Partial Public Class AcNotice2GoStoreUserApprovalDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcNotice2GoStoreUserApprovalRow)
        
        Private columnAcNotice2GoStoreUserApprovalId As Global.System.Data.DataColumn
        
        Private columnAcNotice2GoUserID As Global.System.Data.DataColumn
        
        Private columnAcNotificationApprovalUserID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSubCompPOSUpdateRegID As Global.System.Data.DataColumn
        
        Private columnDatabaseName As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnRequesterName As Global.System.Data.DataColumn
        
        Private columnApprovalName As Global.System.Data.DataColumn
        
        Private columnIsSubCompApprover As Global.System.Data.DataColumn
        
        Private columnRequestorPosUserCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcNotice2GoStoreUserApproval"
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
        
    End Class
    
End Class

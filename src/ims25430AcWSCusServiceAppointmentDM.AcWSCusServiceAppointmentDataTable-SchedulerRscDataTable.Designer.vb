Option Strict Off
Option Explicit On

Partial Public Class ims25430AcWSCusServiceAppointmentDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcWSCusServiceAppointmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWSCusServiceAppointmentRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWSCusServiceAppointmentRowChanged As AcWSCusServiceAppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWSCusServiceAppointmentRowDeleting As AcWSCusServiceAppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWSCusServiceAppointmentRowDeleted As AcWSCusServiceAppointmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcWSCusServiceAppointmentRow(ByVal row As AcWSCusServiceAppointmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcWSCusServiceAppointmentRow( _
                    ByVal AcWSCusServiceAppointmentID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcWSServiceAdvisorID As String,  _
                    ByVal AcWSServiceTypeID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal Status As String,  _
                    ByVal CallInDate As Date,  _
                    ByVal ServiceDate As Date,  _
                    ByVal AcknowledgeRemark As String,  _
                    ByVal Feedback As String,  _
                    ByVal CompletionRemark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AcWSServiceAdvisorName As String,  _
                    ByVal AcWSServiceTypeDesc As String,  _
                    ByVal BillingTel1 As String,  _
                    ByVal BillingTel2 As String,  _
                    ByVal BillingContact1 As String,  _
                    ByVal BillingContact2 As String,  _
                    ByVal MobileNo As String) As AcWSCusServiceAppointmentRow
            Dim rowAcWSCusServiceAppointmentRow As AcWSCusServiceAppointmentRow = CType(Me.NewRow,AcWSCusServiceAppointmentRow)
            Dim columnValuesArray() As Object = New Object() {AcWSCusServiceAppointmentID, AcCustomerID, AcCompanyID, AcWSServiceAdvisorID, AcWSServiceTypeID, DocumentDate, Status, CallInDate, ServiceDate, AcknowledgeRemark, Feedback, CompletionRemark, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCustomerName, AcWSServiceAdvisorName, AcWSServiceTypeDesc, BillingTel1, BillingTel2, BillingContact1, BillingContact2, MobileNo}
            rowAcWSCusServiceAppointmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWSCusServiceAppointmentRow)
            Return rowAcWSCusServiceAppointmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcWSCusServiceAppointmentID(ByVal AcWSCusServiceAppointmentID As String) As AcWSCusServiceAppointmentRow
            Return CType(Me.Rows.Find(New Object() {AcWSCusServiceAppointmentID}),AcWSCusServiceAppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWSCusServiceAppointmentDataTable = CType(MyBase.Clone,AcWSCusServiceAppointmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWSCusServiceAppointmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWSCusServiceAppointmentID = MyBase.Columns("AcWSCusServiceAppointmentID")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcWSServiceAdvisorID = MyBase.Columns("AcWSServiceAdvisorID")
            Me.columnAcWSServiceTypeID = MyBase.Columns("AcWSServiceTypeID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCallInDate = MyBase.Columns("CallInDate")
            Me.columnServiceDate = MyBase.Columns("ServiceDate")
            Me.columnAcknowledgeRemark = MyBase.Columns("AcknowledgeRemark")
            Me.columnFeedback = MyBase.Columns("Feedback")
            Me.columnCompletionRemark = MyBase.Columns("CompletionRemark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnAcWSServiceAdvisorName = MyBase.Columns("AcWSServiceAdvisorName")
            Me.columnAcWSServiceTypeDesc = MyBase.Columns("AcWSServiceTypeDesc")
            Me.columnBillingTel1 = MyBase.Columns("BillingTel1")
            Me.columnBillingTel2 = MyBase.Columns("BillingTel2")
            Me.columnBillingContact1 = MyBase.Columns("BillingContact1")
            Me.columnBillingContact2 = MyBase.Columns("BillingContact2")
            Me.columnMobileNo = MyBase.Columns("MobileNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcWSCusServiceAppointmentID = New Global.System.Data.DataColumn("AcWSCusServiceAppointmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSCusServiceAppointmentID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcWSServiceAdvisorID = New Global.System.Data.DataColumn("AcWSServiceAdvisorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSServiceAdvisorID)
            Me.columnAcWSServiceTypeID = New Global.System.Data.DataColumn("AcWSServiceTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSServiceTypeID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCallInDate = New Global.System.Data.DataColumn("CallInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallInDate)
            Me.columnServiceDate = New Global.System.Data.DataColumn("ServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceDate)
            Me.columnAcknowledgeRemark = New Global.System.Data.DataColumn("AcknowledgeRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcknowledgeRemark)
            Me.columnFeedback = New Global.System.Data.DataColumn("Feedback", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeedback)
            Me.columnCompletionRemark = New Global.System.Data.DataColumn("CompletionRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletionRemark)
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
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnAcWSServiceAdvisorName = New Global.System.Data.DataColumn("AcWSServiceAdvisorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSServiceAdvisorName)
            Me.columnAcWSServiceTypeDesc = New Global.System.Data.DataColumn("AcWSServiceTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWSServiceTypeDesc)
            Me.columnBillingTel1 = New Global.System.Data.DataColumn("BillingTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel1)
            Me.columnBillingTel2 = New Global.System.Data.DataColumn("BillingTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel2)
            Me.columnBillingContact1 = New Global.System.Data.DataColumn("BillingContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact1)
            Me.columnBillingContact2 = New Global.System.Data.DataColumn("BillingContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact2)
            Me.columnMobileNo = New Global.System.Data.DataColumn("MobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcVehicle", New Global.System.Data.DataColumn() {Me.columnAcWSCusServiceAppointmentID}, true))
            Me.columnAcWSCusServiceAppointmentID.AllowDBNull = false
            Me.columnAcWSCusServiceAppointmentID.Unique = true
            Me.columnAcWSCusServiceAppointmentID.Caption = "Customer Service Appointment ID"
            Me.columnAcWSCusServiceAppointmentID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Vehicle ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcWSServiceAdvisorID.AllowDBNull = false
            Me.columnAcWSServiceAdvisorID.Caption = "Service Advisor ID"
            Me.columnAcWSServiceAdvisorID.MaxLength = 20
            Me.columnAcWSServiceTypeID.AllowDBNull = false
            Me.columnAcWSServiceTypeID.Caption = "Service Type ID"
            Me.columnAcWSServiceTypeID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 20
            Me.columnCallInDate.AllowDBNull = false
            Me.columnCallInDate.Caption = "Call In Date"
            Me.columnServiceDate.AllowDBNull = false
            Me.columnServiceDate.Caption = "Service Date"
            Me.columnAcknowledgeRemark.Caption = "Acknowledge Remark"
            Me.columnCompletionRemark.Caption = "Completion Remark"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAcWSServiceAdvisorName.Caption = "Service Advisor Name"
            Me.columnAcWSServiceAdvisorName.MaxLength = 100
            Me.columnAcWSServiceTypeDesc.Caption = "Service Type Description"
            Me.columnAcWSServiceTypeDesc.MaxLength = 100
            Me.columnBillingTel1.MaxLength = 100
            Me.columnBillingTel2.MaxLength = 100
            Me.columnBillingContact1.MaxLength = 100
            Me.columnBillingContact2.MaxLength = 100
            Me.columnMobileNo.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcWSCusServiceAppointmentRow() As AcWSCusServiceAppointmentRow
            Return CType(Me.NewRow,AcWSCusServiceAppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWSCusServiceAppointmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWSCusServiceAppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcWSCusServiceAppointmentRowChangedEvent) Is Nothing) Then
                RaiseEvent AcWSCusServiceAppointmentRowChanged(Me, New AcWSCusServiceAppointmentRowChangeEvent(CType(e.Row,AcWSCusServiceAppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcWSCusServiceAppointmentRowChangingEvent) Is Nothing) Then
                RaiseEvent AcWSCusServiceAppointmentRowChanging(Me, New AcWSCusServiceAppointmentRowChangeEvent(CType(e.Row,AcWSCusServiceAppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcWSCusServiceAppointmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcWSCusServiceAppointmentRowDeleted(Me, New AcWSCusServiceAppointmentRowChangeEvent(CType(e.Row,AcWSCusServiceAppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcWSCusServiceAppointmentRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcWSCusServiceAppointmentRowDeleting(Me, New AcWSCusServiceAppointmentRowChangeEvent(CType(e.Row,AcWSCusServiceAppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcWSCusServiceAppointmentRow(ByVal row As AcWSCusServiceAppointmentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25430AcWSCusServiceAppointmentDM = New ims25430AcWSCusServiceAppointmentDM()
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
            attribute2.FixedValue = "AcWSCusServiceAppointmentDataTable"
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
    Partial Public Class SchedulerRscDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchedulerRscRow)
        
        Private columnResourceID As Global.System.Data.DataColumn
        
        Private columnResourceName As Global.System.Data.DataColumn
        
        Private columnAcWSServiceTypeID As Global.System.Data.DataColumn
        
        Private columnAcWSServiceTypeDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SchedulerRsc"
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

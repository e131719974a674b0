Option Strict Off
Option Explicit On

Partial Public Class ims25430AcWSCusServiceAppointmentDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchedulerAppDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchedulerAppRow)
        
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
            Me.columnBillingAddress1 = New Global.System.Data.DataColumn("BillingAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress1)
            Me.columnBillingAddress2 = New Global.System.Data.DataColumn("BillingAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress2)
            Me.columnBillingAddress3 = New Global.System.Data.DataColumn("BillingAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress3)
            Me.columnBillingAddress4 = New Global.System.Data.DataColumn("BillingAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress4)
            Me.columnBillingTel1 = New Global.System.Data.DataColumn("BillingTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel1)
            Me.columnBillingTel2 = New Global.System.Data.DataColumn("BillingTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel2)
            Me.columnBillingFax1 = New Global.System.Data.DataColumn("BillingFax1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax1)
            Me.columnBillingFax2 = New Global.System.Data.DataColumn("BillingFax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax2)
            Me.columnBillingPostalCode = New Global.System.Data.DataColumn("BillingPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingPostalCode)
            Me.columnBillingContact1 = New Global.System.Data.DataColumn("BillingContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact1)
            Me.columnBillingContact2 = New Global.System.Data.DataColumn("BillingContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact2)
            Me.columnBillingEmail = New Global.System.Data.DataColumn("BillingEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingEmail)
            Me.columnBillingHomePage = New Global.System.Data.DataColumn("BillingHomePage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingHomePage)
            Me.columnMobileNo = New Global.System.Data.DataColumn("MobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo)
            Me.columnAcAreaID = New Global.System.Data.DataColumn("AcAreaID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAreaID)
            Me.columnAcEmailGroupCusStatementMID = New Global.System.Data.DataColumn("AcEmailGroupCusStatementMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailGroupCusStatementMID)
            Me.columnAcEmailGroupCusStatementMDesc = New Global.System.Data.DataColumn("AcEmailGroupCusStatementMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailGroupCusStatementMDesc)
            Me.columnWhatsAppID = New Global.System.Data.DataColumn("WhatsAppID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppID)
            
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcVehicle", New Global.System.Data.DataColumn() {Me.columnAcWSCusServiceAppointmentID}, true))
            Me.columnAcWSCusServiceAppointmentID.AllowDBNull = false
            Me.columnAcWSCusServiceAppointmentID.Unique = true
            Me.columnAcWSCusServiceAppointmentID.Caption = "Customer Service Appointment ID"
            Me.columnAcWSCusServiceAppointmentID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Customer ID"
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
            Me.columnBillingAddress1.Caption = "Mobile No"
            Me.columnBillingAddress1.MaxLength = 100
            Me.columnBillingAddress2.MaxLength = 100
            Me.columnBillingAddress3.MaxLength = 100
            Me.columnBillingAddress4.MaxLength = 100
            Me.columnBillingTel1.MaxLength = 100
            Me.columnBillingTel2.MaxLength = 100
            Me.columnBillingFax1.MaxLength = 100
            Me.columnBillingFax2.MaxLength = 100
            Me.columnBillingPostalCode.MaxLength = 10
            Me.columnBillingContact1.MaxLength = 100
            Me.columnBillingContact2.MaxLength = 100
            Me.columnBillingEmail.MaxLength = 100
            Me.columnBillingHomePage.MaxLength = 100
            Me.columnMobileNo.MaxLength = 100
            Me.columnAcAreaID.MaxLength = 20
            Me.columnAcEmailGroupCusStatementMID.MaxLength = 20
            Me.columnAcEmailGroupCusStatementMDesc.MaxLength = 100
            Me.columnWhatsAppID.Caption = "WhatsApp Number"
            Me.columnWhatsAppID.MaxLength = 100
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSchedulerAppRow() As SchedulerAppRow
            Return CType(Me.NewRow,SchedulerAppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchedulerAppRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchedulerAppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SchedulerAppRowChangedEvent) Is Nothing) Then
                RaiseEvent SchedulerAppRowChanged(Me, New SchedulerAppRowChangeEvent(CType(e.Row,SchedulerAppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SchedulerAppRowChangingEvent) Is Nothing) Then
                RaiseEvent SchedulerAppRowChanging(Me, New SchedulerAppRowChangeEvent(CType(e.Row,SchedulerAppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SchedulerAppRowDeletedEvent) Is Nothing) Then
                RaiseEvent SchedulerAppRowDeleted(Me, New SchedulerAppRowChangeEvent(CType(e.Row,SchedulerAppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SchedulerAppRowDeletingEvent) Is Nothing) Then
                RaiseEvent SchedulerAppRowDeleting(Me, New SchedulerAppRowChangeEvent(CType(e.Row,SchedulerAppRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSchedulerAppRow(ByVal row As SchedulerAppRow)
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
            attribute2.FixedValue = "SchedulerAppDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcWSCusServiceAppointmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcWSCusServiceAppointment As AcWSCusServiceAppointmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcWSCusServiceAppointment = CType(Me.Table,AcWSCusServiceAppointmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSCusServiceAppointmentID() As String
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.AcWSCusServiceAppointmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.AcWSCusServiceAppointmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.AcCustomerIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.AcCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'AcWSCusServiceAppointment' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSServiceAdvisorID() As String
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.AcWSServiceAdvisorIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.AcWSServiceAdvisorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSServiceTypeID() As String
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.AcWSServiceTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.AcWSServiceTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.StatusColumn),String)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallInDate() As Date
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.CallInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.CallInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceDate() As Date
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.ServiceDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.ServiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcknowledgeRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.AcknowledgeRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcknowledgeRemark' in table 'AcWSCusServiceAppointment' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.AcknowledgeRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Feedback() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.FeedbackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feedback' in table 'AcWSCusServiceAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.FeedbackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompletionRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.CompletionRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletionRemark' in table 'AcWSCusServiceAppointment' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.CompletionRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcWSCusServiceAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcWSCusServiceAppointment' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcWSCusServiceAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWSCusServiceAppointment.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcWSCusServiceAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcWSCusServiceAppointment.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWSCusServiceAppointment.StampColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

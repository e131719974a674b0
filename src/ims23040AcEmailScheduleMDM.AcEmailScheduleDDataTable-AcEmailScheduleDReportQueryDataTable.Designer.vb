Option Strict Off
Option Explicit On

Partial Public Class ims23040AcEmailScheduleMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEmailScheduleDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEmailScheduleDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEmailScheduleDDataTable = CType(MyBase.Clone,AcEmailScheduleDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEmailScheduleDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEmailScheduleDID = MyBase.Columns("AcEmailScheduleDID")
            Me.columnAcEmailScheduleMID = MyBase.Columns("AcEmailScheduleMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnScheduleDate = MyBase.Columns("ScheduleDate")
            Me.columnScheduleDateTime = MyBase.Columns("ScheduleDateTime")
            Me.columnReport_AsAtDate = MyBase.Columns("Report_AsAtDate")
            Me.columnReport_DateFrom = MyBase.Columns("Report_DateFrom")
            Me.columnReport_DateTo = MyBase.Columns("Report_DateTo")
            Me.columnFileAttachment = MyBase.Columns("FileAttachment")
            Me.columnFileNameAttachment = MyBase.Columns("FileNameAttachment")
            Me.columnFileIsPasswordProtected = MyBase.Columns("FileIsPasswordProtected")
            Me.columnFilePassword = MyBase.Columns("FilePassword")
            Me.columnEmailSubject = MyBase.Columns("EmailSubject")
            Me.columnEmailMessageBodyMode = MyBase.Columns("EmailMessageBodyMode")
            Me.columnEmailMessageBodyPlainText = MyBase.Columns("EmailMessageBodyPlainText")
            Me.columnEmailMessageBodyHTML = MyBase.Columns("EmailMessageBodyHTML")
            Me.columnEmailProcessStatus = MyBase.Columns("EmailProcessStatus")
            Me.columnEmailProcessBy = MyBase.Columns("EmailProcessBy")
            Me.columnEmailProcessMethod = MyBase.Columns("EmailProcessMethod")
            Me.columnEmailProcessDate = MyBase.Columns("EmailProcessDate")
            Me.columnEmailProcessDateTime = MyBase.Columns("EmailProcessDateTime")
            Me.columnEmailSendStartDate = MyBase.Columns("EmailSendStartDate")
            Me.columnEmailSendEndDate = MyBase.Columns("EmailSendEndDate")
            Me.columnEmailProcessLog = MyBase.Columns("EmailProcessLog")
            Me.columnEmailMessageFile = MyBase.Columns("EmailMessageFile")
            Me.columnEmailRetrySendCount = MyBase.Columns("EmailRetrySendCount")
            Me.columnAcEmailBatchID = MyBase.Columns("AcEmailBatchID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnEnableEmailSendWithEmptyData = MyBase.Columns("EnableEmailSendWithEmptyData")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEmailScheduleDID = New Global.System.Data.DataColumn("AcEmailScheduleDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailScheduleDID)
            Me.columnAcEmailScheduleMID = New Global.System.Data.DataColumn("AcEmailScheduleMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailScheduleMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnScheduleDate = New Global.System.Data.DataColumn("ScheduleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleDate)
            Me.columnScheduleDateTime = New Global.System.Data.DataColumn("ScheduleDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleDateTime)
            Me.columnReport_AsAtDate = New Global.System.Data.DataColumn("Report_AsAtDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_AsAtDate)
            Me.columnReport_DateFrom = New Global.System.Data.DataColumn("Report_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_DateFrom)
            Me.columnReport_DateTo = New Global.System.Data.DataColumn("Report_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_DateTo)
            Me.columnFileAttachment = New Global.System.Data.DataColumn("FileAttachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileAttachment)
            Me.columnFileNameAttachment = New Global.System.Data.DataColumn("FileNameAttachment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileNameAttachment)
            Me.columnFileIsPasswordProtected = New Global.System.Data.DataColumn("FileIsPasswordProtected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileIsPasswordProtected)
            Me.columnFilePassword = New Global.System.Data.DataColumn("FilePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilePassword)
            Me.columnEmailSubject = New Global.System.Data.DataColumn("EmailSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSubject)
            Me.columnEmailMessageBodyMode = New Global.System.Data.DataColumn("EmailMessageBodyMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailMessageBodyMode)
            Me.columnEmailMessageBodyPlainText = New Global.System.Data.DataColumn("EmailMessageBodyPlainText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailMessageBodyPlainText)
            Me.columnEmailMessageBodyHTML = New Global.System.Data.DataColumn("EmailMessageBodyHTML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailMessageBodyHTML)
            Me.columnEmailProcessStatus = New Global.System.Data.DataColumn("EmailProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailProcessStatus)
            Me.columnEmailProcessBy = New Global.System.Data.DataColumn("EmailProcessBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailProcessBy)
            Me.columnEmailProcessMethod = New Global.System.Data.DataColumn("EmailProcessMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailProcessMethod)
            Me.columnEmailProcessDate = New Global.System.Data.DataColumn("EmailProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailProcessDate)
            Me.columnEmailProcessDateTime = New Global.System.Data.DataColumn("EmailProcessDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailProcessDateTime)
            Me.columnEmailSendStartDate = New Global.System.Data.DataColumn("EmailSendStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSendStartDate)
            Me.columnEmailSendEndDate = New Global.System.Data.DataColumn("EmailSendEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSendEndDate)
            Me.columnEmailProcessLog = New Global.System.Data.DataColumn("EmailProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailProcessLog)
            Me.columnEmailMessageFile = New Global.System.Data.DataColumn("EmailMessageFile", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailMessageFile)
            Me.columnEmailRetrySendCount = New Global.System.Data.DataColumn("EmailRetrySendCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailRetrySendCount)
            Me.columnAcEmailBatchID = New Global.System.Data.DataColumn("AcEmailBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailBatchID)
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
            Me.columnEnableEmailSendWithEmptyData = New Global.System.Data.DataColumn("EnableEmailSendWithEmptyData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableEmailSendWithEmptyData)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEmailScheduleD", New Global.System.Data.DataColumn() {Me.columnAcEmailScheduleDID}, true))
            Me.columnAcEmailScheduleDID.AllowDBNull = false
            Me.columnAcEmailScheduleDID.Unique = true
            Me.columnAcEmailScheduleDID.Caption = "Record ID"
            Me.columnAcEmailScheduleDID.MaxLength = 40
            Me.columnAcEmailScheduleMID.AllowDBNull = false
            Me.columnAcEmailScheduleMID.Caption = "Email Schedule ID"
            Me.columnAcEmailScheduleMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item No"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnScheduleDate.AllowDBNull = false
            Me.columnScheduleDate.Caption = "Schedule Date"
            Me.columnScheduleDateTime.AllowDBNull = false
            Me.columnScheduleDateTime.Caption = "Schedule Date Time"
            Me.columnReport_AsAtDate.Caption = "Report (As At Date)"
            Me.columnReport_DateFrom.Caption = "Report (Date From)"
            Me.columnReport_DateTo.Caption = "Report (Date To)"
            Me.columnFileAttachment.Caption = "File Attachment"
            Me.columnFileNameAttachment.Caption = "File Name Attachment"
            Me.columnFileNameAttachment.MaxLength = 100
            Me.columnFileIsPasswordProtected.AllowDBNull = false
            Me.columnFileIsPasswordProtected.Caption = "File Is Password Protected"
            Me.columnFileIsPasswordProtected.MaxLength = 1
            Me.columnFilePassword.Caption = "File Password"
            Me.columnFilePassword.MaxLength = 40
            Me.columnEmailSubject.Caption = "Email Subject"
            Me.columnEmailSubject.MaxLength = 512
            Me.columnEmailMessageBodyMode.AllowDBNull = false
            Me.columnEmailMessageBodyMode.Caption = "Email Message Body Mode"
            Me.columnEmailMessageBodyMode.MaxLength = 10
            Me.columnEmailMessageBodyPlainText.Caption = "Email Message Body (Plain Text)"
            Me.columnEmailMessageBodyHTML.Caption = "Email Message Body (HTML)"
            Me.columnEmailProcessStatus.AllowDBNull = false
            Me.columnEmailProcessStatus.Caption = "Email Process Status"
            Me.columnEmailProcessStatus.MaxLength = 20
            Me.columnEmailProcessBy.Caption = "Email Process By"
            Me.columnEmailProcessBy.MaxLength = 20
            Me.columnEmailProcessMethod.Caption = "Email Process Method"
            Me.columnEmailProcessMethod.MaxLength = 20
            Me.columnEmailProcessDate.Caption = "Email Process Date"
            Me.columnEmailProcessDateTime.Caption = "Email Process Date Time"
            Me.columnEmailSendStartDate.Caption = "Email Send Start Date"
            Me.columnEmailSendEndDate.Caption = "Email Send End Date"
            Me.columnEmailProcessLog.Caption = "Email Process Log"
            Me.columnEmailMessageFile.Caption = "Email Message File"
            Me.columnEmailRetrySendCount.AllowDBNull = false
            Me.columnEmailRetrySendCount.Caption = "Email Retry Send Count"
            Me.columnAcEmailBatchID.Caption = "Email Batch ID"
            Me.columnAcEmailBatchID.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnEnableEmailSendWithEmptyData.AllowDBNull = false
            Me.columnEnableEmailSendWithEmptyData.Caption = "Enable Email Send With Empty Data"
            Me.columnEnableEmailSendWithEmptyData.DefaultValue = CType("Y",String)
            Me.columnEnableEmailSendWithEmptyData.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEmailScheduleDRow() As AcEmailScheduleDRow
            Return CType(Me.NewRow,AcEmailScheduleDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEmailScheduleDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEmailScheduleDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEmailScheduleDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleDRowChanged(Me, New AcEmailScheduleDRowChangeEvent(CType(e.Row,AcEmailScheduleDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEmailScheduleDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleDRowChanging(Me, New AcEmailScheduleDRowChangeEvent(CType(e.Row,AcEmailScheduleDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEmailScheduleDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleDRowDeleted(Me, New AcEmailScheduleDRowChangeEvent(CType(e.Row,AcEmailScheduleDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEmailScheduleDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleDRowDeleting(Me, New AcEmailScheduleDRowChangeEvent(CType(e.Row,AcEmailScheduleDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEmailScheduleDRow(ByVal row As AcEmailScheduleDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims23040AcEmailScheduleMDM = New ims23040AcEmailScheduleMDM()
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
            attribute2.FixedValue = "AcEmailScheduleDDataTable"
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
    Partial Public Class AcEmailScheduleDReportQueryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEmailScheduleDReportQueryRow)
        
        Private columnAcEmailScheduleDReportQueryID As Global.System.Data.DataColumn
        
        Private columnAcEmailScheduleMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnDataSourceName As Global.System.Data.DataColumn
        
        Private columnDataSourceQuery As Global.System.Data.DataColumn
        
        Private columnDataSourceQueryPartialBinded As Global.System.Data.DataColumn
        
        Private columnDataSourceQueryRaw As Global.System.Data.DataColumn
        
        Private columnDataSourceObject As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcEmailScheduleDReportQuery"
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
        Public ReadOnly Property AcEmailScheduleDReportQueryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailScheduleDReportQueryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailScheduleMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailScheduleMID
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
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataSourceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSourceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataSourceQueryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSourceQuery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataSourceQueryPartialBindedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSourceQueryPartialBinded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataSourceQueryRawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSourceQueryRaw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataSourceObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSourceObject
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEmailScheduleDReportQueryRowChanging As AcEmailScheduleDReportQueryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEmailScheduleDReportQueryRowChanged As AcEmailScheduleDReportQueryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEmailScheduleDReportQueryRowDeleting As AcEmailScheduleDReportQueryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEmailScheduleDReportQueryRowDeleted As AcEmailScheduleDReportQueryRowChangeEventHandler
        
    End Class
    
End Class

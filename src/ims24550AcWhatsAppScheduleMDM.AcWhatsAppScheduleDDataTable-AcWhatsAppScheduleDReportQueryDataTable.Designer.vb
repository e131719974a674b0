Partial Public Class ims24550AcWhatsAppScheduleMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcWhatsAppScheduleDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWhatsAppScheduleDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWhatsAppScheduleDDataTable = CType(MyBase.Clone, AcWhatsAppScheduleDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWhatsAppScheduleDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWhatsAppScheduleDID = MyBase.Columns("AcWhatsAppScheduleDID")
            Me.columnAcWhatsAppScheduleMID = MyBase.Columns("AcWhatsAppScheduleMID")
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
            Me.columnWhatsAppMessageBodyPlainText = MyBase.Columns("WhatsAppMessageBodyPlainText")
            Me.columnWhatsAppProcessStatus = MyBase.Columns("WhatsAppProcessStatus")
            Me.columnWhatsAppProcessBy = MyBase.Columns("WhatsAppProcessBy")
            Me.columnWhatsAppProcessMethod = MyBase.Columns("WhatsAppProcessMethod")
            Me.columnWhatsAppProcessDate = MyBase.Columns("WhatsAppProcessDate")
            Me.columnWhatsAppProcessDateTime = MyBase.Columns("WhatsAppProcessDateTime")
            Me.columnWhatsAppSendStartDate = MyBase.Columns("WhatsAppSendStartDate")
            Me.columnWhatsAppSendEndDate = MyBase.Columns("WhatsAppSendEndDate")
            Me.columnWhatsAppProcessLog = MyBase.Columns("WhatsAppProcessLog")
            Me.columnWhatsAppMessageFile = MyBase.Columns("WhatsAppMessageFile")
            Me.columnWhatsAppRetrySendCount = MyBase.Columns("WhatsAppRetrySendCount")
            Me.columnAcWhatsAppBatchID = MyBase.Columns("AcWhatsAppBatchID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcWhatsAppScheduleDID = New Global.System.Data.DataColumn("AcWhatsAppScheduleDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppScheduleDID)
            Me.columnAcWhatsAppScheduleMID = New Global.System.Data.DataColumn("AcWhatsAppScheduleMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppScheduleMID)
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
            Me.columnWhatsAppMessageBodyPlainText = New Global.System.Data.DataColumn("WhatsAppMessageBodyPlainText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppMessageBodyPlainText)
            Me.columnWhatsAppProcessStatus = New Global.System.Data.DataColumn("WhatsAppProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessStatus)
            Me.columnWhatsAppProcessBy = New Global.System.Data.DataColumn("WhatsAppProcessBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessBy)
            Me.columnWhatsAppProcessMethod = New Global.System.Data.DataColumn("WhatsAppProcessMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessMethod)
            Me.columnWhatsAppProcessDate = New Global.System.Data.DataColumn("WhatsAppProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessDate)
            Me.columnWhatsAppProcessDateTime = New Global.System.Data.DataColumn("WhatsAppProcessDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessDateTime)
            Me.columnWhatsAppSendStartDate = New Global.System.Data.DataColumn("WhatsAppSendStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppSendStartDate)
            Me.columnWhatsAppSendEndDate = New Global.System.Data.DataColumn("WhatsAppSendEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppSendEndDate)
            Me.columnWhatsAppProcessLog = New Global.System.Data.DataColumn("WhatsAppProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppProcessLog)
            Me.columnWhatsAppMessageFile = New Global.System.Data.DataColumn("WhatsAppMessageFile", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppMessageFile)
            Me.columnWhatsAppRetrySendCount = New Global.System.Data.DataColumn("WhatsAppRetrySendCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsAppRetrySendCount)
            Me.columnAcWhatsAppBatchID = New Global.System.Data.DataColumn("AcWhatsAppBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppBatchID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcWhatsAppScheduleD", New Global.System.Data.DataColumn() {Me.columnAcWhatsAppScheduleDID}, true))
            Me.columnAcWhatsAppScheduleDID.AllowDBNull = false
            Me.columnAcWhatsAppScheduleDID.Unique = true
            Me.columnAcWhatsAppScheduleDID.Caption = "Record ID"
            Me.columnAcWhatsAppScheduleDID.MaxLength = 40
            Me.columnAcWhatsAppScheduleMID.AllowDBNull = false
            Me.columnAcWhatsAppScheduleMID.Caption = "WhatsApp Schedule ID"
            Me.columnAcWhatsAppScheduleMID.MaxLength = 40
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
            Me.columnWhatsAppMessageBodyPlainText.Caption = "Whatsapp Message Body (Plain Text)"
            Me.columnWhatsAppProcessStatus.AllowDBNull = false
            Me.columnWhatsAppProcessStatus.Caption = "WhatsApp Process Status"
            Me.columnWhatsAppProcessStatus.MaxLength = 20
            Me.columnWhatsAppProcessBy.Caption = "WhatsApp Process By"
            Me.columnWhatsAppProcessBy.MaxLength = 20
            Me.columnWhatsAppProcessMethod.Caption = "WhatsApp Process Method"
            Me.columnWhatsAppProcessMethod.MaxLength = 20
            Me.columnWhatsAppProcessDate.Caption = "WhatsApp Process Date"
            Me.columnWhatsAppProcessDateTime.Caption = "WhatsApp Process Date Time"
            Me.columnWhatsAppSendStartDate.Caption = "WhatsApp Send Start Date"
            Me.columnWhatsAppSendEndDate.Caption = "WhatsApp Send End Date"
            Me.columnWhatsAppProcessLog.Caption = "WhatsApp Process Log"
            Me.columnWhatsAppMessageFile.Caption = "WhatsApp Message File"
            Me.columnWhatsAppRetrySendCount.AllowDBNull = false
            Me.columnWhatsAppRetrySendCount.Caption = "WhatsApp Retry Send Count"
            Me.columnAcWhatsAppBatchID.Caption = "WhatsApp Batch ID"
            Me.columnAcWhatsAppBatchID.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcWhatsAppScheduleDRow() As AcWhatsAppScheduleDRow
            Return CType(Me.NewRow,AcWhatsAppScheduleDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWhatsAppScheduleDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWhatsAppScheduleDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcWhatsAppScheduleDRowChanged(Me, New AcWhatsAppScheduleDRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcWhatsAppScheduleDRowChanging(Me, New AcWhatsAppScheduleDRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcWhatsAppScheduleDRowDeleted(Me, New AcWhatsAppScheduleDRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcWhatsAppScheduleDRowDeleting(Me, New AcWhatsAppScheduleDRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcWhatsAppScheduleDRow(ByVal row As AcWhatsAppScheduleDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24550AcWhatsAppScheduleMDM = New ims24550AcWhatsAppScheduleMDM()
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
            attribute2.FixedValue = "AcWhatsAppScheduleDDataTable"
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
    Partial Public Class AcWhatsAppScheduleDReportQueryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWhatsAppScheduleDReportQueryRow)
        
        Private columnAcWhatsAppScheduleDReportQueryID As Global.System.Data.DataColumn
        
        Private columnAcWhatsAppScheduleMID As Global.System.Data.DataColumn
        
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
            Me.TableName = "AcWhatsAppScheduleDReportQuery"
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
        Public ReadOnly Property AcWhatsAppScheduleDReportQueryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWhatsAppScheduleDReportQueryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWhatsAppScheduleMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWhatsAppScheduleMID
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcWhatsAppScheduleDReportQueryRow
            Get
                Return CType(Me.Rows(index),AcWhatsAppScheduleDReportQueryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppScheduleDReportQueryRowChanging As AcWhatsAppScheduleDReportQueryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppScheduleDReportQueryRowChanged As AcWhatsAppScheduleDReportQueryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppScheduleDReportQueryRowDeleting As AcWhatsAppScheduleDReportQueryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcWhatsAppScheduleDReportQueryRowDeleted As AcWhatsAppScheduleDReportQueryRowChangeEventHandler
        
    End Class
    
End Class

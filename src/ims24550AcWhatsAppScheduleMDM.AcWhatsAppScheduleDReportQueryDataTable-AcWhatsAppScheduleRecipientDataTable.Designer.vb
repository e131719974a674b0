Option Strict Off
Option Explicit On

Partial Public Class ims24550AcWhatsAppScheduleMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcWhatsAppScheduleDReportQueryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWhatsAppScheduleDReportQueryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcWhatsAppScheduleDReportQueryRow(ByVal row As AcWhatsAppScheduleDReportQueryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcWhatsAppScheduleDReportQueryRow(ByVal AcWhatsAppScheduleDReportQueryID As String, ByVal AcWhatsAppScheduleMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal DataSourceName As String, ByVal DataSourceQuery As String, ByVal DataSourceQueryPartialBinded As String, ByVal DataSourceQueryRaw As String, ByVal DataSourceObject() As Byte, ByVal AcCompanyID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcWhatsAppScheduleDReportQueryRow
            Dim rowAcWhatsAppScheduleDReportQueryRow As AcWhatsAppScheduleDReportQueryRow = CType(Me.NewRow,AcWhatsAppScheduleDReportQueryRow)
            Dim columnValuesArray() As Object = New Object() {AcWhatsAppScheduleDReportQueryID, AcWhatsAppScheduleMID, ItemNo, ItemDisplaySeq, DataSourceName, DataSourceQuery, DataSourceQueryPartialBinded, DataSourceQueryRaw, DataSourceObject, AcCompanyID, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcWhatsAppScheduleDReportQueryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWhatsAppScheduleDReportQueryRow)
            Return rowAcWhatsAppScheduleDReportQueryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcWhatsAppScheduleDReportQueryID(ByVal AcWhatsAppScheduleDReportQueryID As String) As AcWhatsAppScheduleDReportQueryRow
            Return CType(Me.Rows.Find(New Object() {AcWhatsAppScheduleDReportQueryID}),AcWhatsAppScheduleDReportQueryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWhatsAppScheduleDReportQueryDataTable = CType(MyBase.Clone,AcWhatsAppScheduleDReportQueryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWhatsAppScheduleDReportQueryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWhatsAppScheduleDReportQueryID = MyBase.Columns("AcWhatsAppScheduleDReportQueryID")
            Me.columnAcWhatsAppScheduleMID = MyBase.Columns("AcWhatsAppScheduleMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnDataSourceName = MyBase.Columns("DataSourceName")
            Me.columnDataSourceQuery = MyBase.Columns("DataSourceQuery")
            Me.columnDataSourceQueryPartialBinded = MyBase.Columns("DataSourceQueryPartialBinded")
            Me.columnDataSourceQueryRaw = MyBase.Columns("DataSourceQueryRaw")
            Me.columnDataSourceObject = MyBase.Columns("DataSourceObject")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcWhatsAppScheduleDReportQueryID = New Global.System.Data.DataColumn("AcWhatsAppScheduleDReportQueryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppScheduleDReportQueryID)
            Me.columnAcWhatsAppScheduleMID = New Global.System.Data.DataColumn("AcWhatsAppScheduleMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppScheduleMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnDataSourceName = New Global.System.Data.DataColumn("DataSourceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSourceName)
            Me.columnDataSourceQuery = New Global.System.Data.DataColumn("DataSourceQuery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSourceQuery)
            Me.columnDataSourceQueryPartialBinded = New Global.System.Data.DataColumn("DataSourceQueryPartialBinded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSourceQueryPartialBinded)
            Me.columnDataSourceQueryRaw = New Global.System.Data.DataColumn("DataSourceQueryRaw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSourceQueryRaw)
            Me.columnDataSourceObject = New Global.System.Data.DataColumn("DataSourceObject", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSourceObject)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcWhatsAppScheduleDReportQuery", New Global.System.Data.DataColumn() {Me.columnAcWhatsAppScheduleDReportQueryID}, true))
            Me.columnAcWhatsAppScheduleDReportQueryID.AllowDBNull = false
            Me.columnAcWhatsAppScheduleDReportQueryID.Unique = true
            Me.columnAcWhatsAppScheduleDReportQueryID.Caption = "Record ID"
            Me.columnAcWhatsAppScheduleDReportQueryID.MaxLength = 40
            Me.columnAcWhatsAppScheduleMID.AllowDBNull = false
            Me.columnAcWhatsAppScheduleMID.Caption = "WhatsApp Schedule ID"
            Me.columnAcWhatsAppScheduleMID.MaxLength = 40
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item No"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnDataSourceName.AllowDBNull = false
            Me.columnDataSourceName.Caption = "Data Source Name"
            Me.columnDataSourceName.MaxLength = 100
            Me.columnDataSourceQuery.AllowDBNull = false
            Me.columnDataSourceQuery.Caption = "Data Source Query (Report)"
            Me.columnDataSourceQueryPartialBinded.AllowDBNull = false
            Me.columnDataSourceQueryPartialBinded.Caption = "Data Source Query (Partial Binded)"
            Me.columnDataSourceQueryRaw.AllowDBNull = false
            Me.columnDataSourceQueryRaw.Caption = "Data Source Query (Raw)"
            Me.columnDataSourceObject.Caption = "Data Source (Object)"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcWhatsAppScheduleDReportQueryRow() As AcWhatsAppScheduleDReportQueryRow
            Return CType(Me.NewRow,AcWhatsAppScheduleDReportQueryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWhatsAppScheduleDReportQueryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWhatsAppScheduleDReportQueryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcWhatsAppScheduleDReportQueryRowChanged(Me, New AcWhatsAppScheduleDReportQueryRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDReportQueryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcWhatsAppScheduleDReportQueryRowChanging(Me, New AcWhatsAppScheduleDReportQueryRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDReportQueryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcWhatsAppScheduleDReportQueryRowDeleted(Me, New AcWhatsAppScheduleDReportQueryRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDReportQueryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcWhatsAppScheduleDReportQueryRowDeleting(Me, New AcWhatsAppScheduleDReportQueryRowChangeEvent(CType(e.Row,AcWhatsAppScheduleDReportQueryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcWhatsAppScheduleDReportQueryRow(ByVal row As AcWhatsAppScheduleDReportQueryRow)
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
            attribute2.FixedValue = "AcWhatsAppScheduleDReportQueryDataTable"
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
    Partial Public Class AcWhatsAppScheduleRecipientDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWhatsAppScheduleRecipientRow)
        
        Private columnAcWhatsAppScheduleRecipientID As Global.System.Data.DataColumn
        
        Private columnAcWhatsAppScheduleMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcWhatsAppRecipientGroupMID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcWhatsAppRecipientGroupMDesc As Global.System.Data.DataColumn
        
        Private columnTotalRecipientCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcWhatsAppScheduleRecipient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class

Partial Public Class ims25260AcEInvoiceConsolidateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateMDocumentAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceConsolidateMDocumentAsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceConsolidateMDocumentAsDataTable = CType(MyBase.Clone, AcEInvoiceConsolidateMDocumentAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceConsolidateMDocumentAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceConsolidateMDocumentAsID = MyBase.Columns("AcEInvoiceConsolidateMDocumentAsID")
            Me.columnAcEInvoiceConsolidateMID = MyBase.Columns("AcEInvoiceConsolidateMID")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentSource = MyBase.Columns("DocumentSource")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnDocumentNumber = MyBase.Columns("DocumentNumber")
            Me.columnReferenceNumber = MyBase.Columns("ReferenceNumber")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnConsolidateDate = MyBase.Columns("ConsolidateDate")
            Me.columnConsolidateDateTime = MyBase.Columns("ConsolidateDateTime")
            Me.columnConsolidateDocumentTypeShort = MyBase.Columns("ConsolidateDocumentTypeShort")
            Me.columnAcEInvoiceDocumentTypeID = MyBase.Columns("AcEInvoiceDocumentTypeID")
            Me.columnAcEInvoiceCurrencyID = MyBase.Columns("AcEInvoiceCurrencyID")
            Me.columnConsolidateBatchNo = MyBase.Columns("ConsolidateBatchNo")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEInvoiceConsolidateMDocumentAsID = New Global.System.Data.DataColumn("AcEInvoiceConsolidateMDocumentAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceConsolidateMDocumentAsID)
            Me.columnAcEInvoiceConsolidateMID = New Global.System.Data.DataColumn("AcEInvoiceConsolidateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceConsolidateMID)
            Me.columnYearMonthID = New Global.System.Data.DataColumn("YearMonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMonthID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentSource = New Global.System.Data.DataColumn("DocumentSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentSource)
            Me.columnDocumentType = New Global.System.Data.DataColumn("DocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentType)
            Me.columnDocumentNumber = New Global.System.Data.DataColumn("DocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNumber)
            Me.columnReferenceNumber = New Global.System.Data.DataColumn("ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumber)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnConsolidateDate = New Global.System.Data.DataColumn("ConsolidateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidateDate)
            Me.columnConsolidateDateTime = New Global.System.Data.DataColumn("ConsolidateDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidateDateTime)
            Me.columnConsolidateDocumentTypeShort = New Global.System.Data.DataColumn("ConsolidateDocumentTypeShort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidateDocumentTypeShort)
            Me.columnAcEInvoiceDocumentTypeID = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeID)
            Me.columnAcEInvoiceCurrencyID = New Global.System.Data.DataColumn("AcEInvoiceCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID)
            Me.columnConsolidateBatchNo = New Global.System.Data.DataColumn("ConsolidateBatchNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidateBatchNo)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEInvoiceConsolidateMDocumentAs", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceConsolidateMDocumentAsID}, true))
            Me.columnAcEInvoiceConsolidateMDocumentAsID.AllowDBNull = false
            Me.columnAcEInvoiceConsolidateMDocumentAsID.Unique = true
            Me.columnAcEInvoiceConsolidateMDocumentAsID.Caption = "Record ID"
            Me.columnAcEInvoiceConsolidateMDocumentAsID.MaxLength = 40
            Me.columnAcEInvoiceConsolidateMID.AllowDBNull = false
            Me.columnAcEInvoiceConsolidateMID.Caption = "Consolidated Invoice Number"
            Me.columnAcEInvoiceConsolidateMID.MaxLength = 50
            Me.columnYearMonthID.AllowDBNull = false
            Me.columnYearMonthID.Caption = "Year Month ID"
            Me.columnYearMonthID.DefaultValue = CType(0,Integer)
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentSource.AllowDBNull = false
            Me.columnDocumentSource.Caption = "Document Source"
            Me.columnDocumentSource.MaxLength = 20
            Me.columnDocumentType.AllowDBNull = false
            Me.columnDocumentType.Caption = "Document Type"
            Me.columnDocumentType.MaxLength = 20
            Me.columnDocumentNumber.AllowDBNull = false
            Me.columnDocumentNumber.Caption = "Document Number"
            Me.columnDocumentNumber.MaxLength = 20
            Me.columnReferenceNumber.AllowDBNull = false
            Me.columnReferenceNumber.Caption = "Reference Number"
            Me.columnReferenceNumber.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnConsolidateDate.AllowDBNull = false
            Me.columnConsolidateDate.Caption = "Consolidate Date"
            Me.columnConsolidateDateTime.Caption = "Consolidate Date && Time"
            Me.columnConsolidateDocumentTypeShort.AllowDBNull = false
            Me.columnConsolidateDocumentTypeShort.Caption = "Consolidate Document Type (Short)"
            Me.columnConsolidateDocumentTypeShort.MaxLength = 4
            Me.columnAcEInvoiceDocumentTypeID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeID.Caption = "E-Invoice Document Type ID"
            Me.columnAcEInvoiceDocumentTypeID.MaxLength = 20
            Me.columnAcEInvoiceCurrencyID.AllowDBNull = false
            Me.columnAcEInvoiceCurrencyID.Caption = "E-Invoice Currency ID"
            Me.columnAcEInvoiceCurrencyID.MaxLength = 5
            Me.columnConsolidateBatchNo.AllowDBNull = false
            Me.columnConsolidateBatchNo.Caption = "Consolidate Batch No"
            Me.columnConsolidateBatchNo.DefaultValue = CType(1,Integer)
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEInvoiceConsolidateMDocumentAsRow() As AcEInvoiceConsolidateMDocumentAsRow
            Return CType(Me.NewRow,AcEInvoiceConsolidateMDocumentAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEInvoiceConsolidateMDocumentAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEInvoiceConsolidateMDocumentAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceConsolidateMDocumentAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceConsolidateMDocumentAsRowChanged(Me, New AcEInvoiceConsolidateMDocumentAsRowChangeEvent(CType(e.Row,AcEInvoiceConsolidateMDocumentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceConsolidateMDocumentAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceConsolidateMDocumentAsRowChanging(Me, New AcEInvoiceConsolidateMDocumentAsRowChangeEvent(CType(e.Row,AcEInvoiceConsolidateMDocumentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEInvoiceConsolidateMDocumentAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceConsolidateMDocumentAsRowDeleted(Me, New AcEInvoiceConsolidateMDocumentAsRowChangeEvent(CType(e.Row,AcEInvoiceConsolidateMDocumentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEInvoiceConsolidateMDocumentAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceConsolidateMDocumentAsRowDeleting(Me, New AcEInvoiceConsolidateMDocumentAsRowChangeEvent(CType(e.Row,AcEInvoiceConsolidateMDocumentAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEInvoiceConsolidateMDocumentAsRow(ByVal row As AcEInvoiceConsolidateMDocumentAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25260AcEInvoiceConsolidateMDM = New ims25260AcEInvoiceConsolidateMDM()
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
            attribute2.FixedValue = "AcEInvoiceConsolidateMDocumentAsDataTable"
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
    Partial Public Class AcEInvoiceConsolidateMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcEInvoiceConsolidateM As AcEInvoiceConsolidateMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcEInvoiceConsolidateM = CType(Me.Table,AcEInvoiceConsolidateMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceConsolidateMID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceConsolidateMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceConsolidateMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearMonthID() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.YearMonthIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.YearMonthIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentSource() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.DocumentSourceColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.DocumentSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.DocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidateDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidateDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidateDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidateDateTime' in table 'AcEInvoiceConsolidateM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidateDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidateDocumentTypeShort() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidateDocumentTypeShortColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidateDocumentTypeShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidateBatchNo() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidateBatchNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidateBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcEInvoiceConsolidateM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcEInvoiceConsolidateM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcEInvoiceConsolidateM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcEInvoiceConsolidateM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcEInvoiceConsolidateM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ExtraRemark4Column) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteDBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteDBatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinals and the element order in
            ' XML output. MappingType.Element writes each value as a child element of the row.
            Me.columnAcSupCreditNoteDBatchID = New Global.System.Data.DataColumn("AcSupCreditNoteDBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupCreditNoteDBatchID)
            Me.columnAcSupCreditNoteMID = New Global.System.Data.DataColumn("AcSupCreditNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupCreditNoteMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            ' Decimal, so a display position such as 1.5 can sit between 1 and 2 without
            ' renumbering the other lines. ItemNo is a separate integer column.
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockBatchNumber = New Global.System.Data.DataColumn("StockBatchNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchNumber)
            Me.columnItemQuantity = New Global.System.Data.DataColumn("ItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Integer and required, with no caption set below.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.columnStockBatchAdmissionDate = New Global.System.Data.DataColumn("StockBatchAdmissionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchAdmissionDate)
            Me.columnStockBatchExpiryDate = New Global.System.Data.DataColumn("StockBatchExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchExpiryDate)
            Me.columnStockBatchManufactureDate = New Global.System.Data.DataColumn("StockBatchManufactureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchManufactureDate)
            Me.columnRemark1 = New Global.System.Data.DataColumn("Remark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark1)
            Me.columnRemark2 = New Global.System.Data.DataColumn("Remark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark2)
            Me.columnRemark3 = New Global.System.Data.DataColumn("Remark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark3)
            ' The third argument makes this constraint the table's primary key. Adding a row whose
            ' ID repeats an existing one throws ConstraintException, and Rows.Find searches on
            ' this column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupCreditNoteDSerial", New Global.System.Data.DataColumn() {Me.columnAcSupCreditNoteDBatchID}, true))
            ' No DefaultValue is set, so a new row holds DBNull here and in every other non-null
            ' column. Adding the row to Rows throws NoNullAllowedException until each of those
            ' columns has a value.
            Me.columnAcSupCreditNoteDBatchID.AllowDBNull = false
            ' Repeats the uniqueness already given by the primary key constraint above.
            Me.columnAcSupCreditNoteDBatchID.Unique = true
            Me.columnAcSupCreditNoteDBatchID.Caption = "Record ID"
            ' Assigning a longer string throws ArgumentException as soon as the value is set,
            ' before any database call.
            Me.columnAcSupCreditNoteDBatchID.MaxLength = 40
            Me.columnAcSupCreditNoteMID.AllowDBNull = false
            Me.columnAcSupCreditNoteMID.Caption = "Document Number"
            Me.columnAcSupCreditNoteMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Display Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockBatchNumber.AllowDBNull = false
            Me.columnStockBatchNumber.Caption = "Batch Number"
            Me.columnStockBatchNumber.MaxLength = 40
            Me.columnItemQuantity.AllowDBNull = false
            Me.columnItemQuantity.Caption = "Quantity"
            ' The item remarks have no MaxLength, so their length is not limited in memory.
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp has no caption, so bound controls show the column name. It still must be set
            ' before the row is added.
            Me.columnStamp.AllowDBNull = false
            ' Required even though MatchType and MatchDocumentNo may be null.
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.Caption = "Match Is Active"
            ' Holds one character at most.
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.Caption = "Match Document"
            Me.columnMatchDocumentNo.MaxLength = 20
            ' Required like MatchIsActive, so a row with no match document still needs a number
            ' here.
            Me.columnMatchItemNo.AllowDBNull = false
            Me.columnMatchItemNo.Caption = "Match Item Number"
            ' The three batch dates may be null, and nothing here orders them against each other.
            Me.columnStockBatchAdmissionDate.Caption = "Batch Admission Date"
            Me.columnStockBatchExpiryDate.Caption = "Batch Expiry Date"
            Me.columnStockBatchManufactureDate.Caption = "Batch Manufacture Date"
            Me.columnRemark1.Caption = "Batch Remark 1"
            Me.columnRemark2.Caption = "Batch Remark 2"
            Me.columnRemark3.Caption = "Batch Remark 3"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupCreditNoteDBatchRow() As AcSupCreditNoteDBatchRow
            ' NewRow returns a detached row holding the column defaults. It joins the table only
            ' when passed to Rows.Add. The cast holds because NewRowFromBuilder below creates the
            ' typed row.
            Return CType(Me.NewRow,AcSupCreditNoteDBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Rows the table creates come through here, including rows loaded from a reader or
            ' XML. This is what lets the casts in this class see the typed row.
            Return New AcSupCreditNoteDBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base uses this type when it builds row arrays, such as those Select returns.
            Return GetType(AcSupCreditNoteDBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the plain RowChanged event run before this
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The check skips building event arguments when nothing is subscribed. RaiseEvent
            ' alone would already do nothing with no handlers.
            If (Not (Me.AcSupCreditNoteDBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteDBatchRowChanged(Me, New AcSupCreditNoteDBatchRowChangeEvent(CType(e.Row,AcSupCreditNoteDBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws here stops the change, and the row keeps its earlier values.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupCreditNoteDBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteDBatchRowChanging(Me, New AcSupCreditNoteDBatchRowChangeEvent(CType(e.Row,AcSupCreditNoteDBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By now the row is in the Deleted state. Handlers can read its Original values, but
            ' reading current values throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupCreditNoteDBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteDBatchRowDeleted(Me, New AcSupCreditNoteDBatchRowChangeEvent(CType(e.Row,AcSupCreditNoteDBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This runs before the row is marked deleted, so handlers can still read its current
            ' values. A handler that throws here stops the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupCreditNoteDBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupCreditNoteDBatchRowDeleting(Me, New AcSupCreditNoteDBatchRowChangeEvent(CType(e.Row,AcSupCreditNoteDBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupCreditNoteDBatchRow(ByVal row As AcSupCreditNoteDBatchRow)
            ' Rows.Remove takes the row out of the collection outright instead of marking it
            ' Deleted, so a later data adapter update sends no delete for it. Call Delete on the
            ' row when the removal has to reach the database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' Each call builds a full dataset only to read its namespace and schema.
            Dim ds As ims21220AcSupCreditNoteMDM = New ims21220AcSupCreditNoteMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' With Lax processing, inline schema content is validated when a definition is known
            ' and skipped otherwise.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once, while the schema content before it
            ' may be absent.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties this table type to the dataset's namespace in the published
            ' schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcSupCreditNoteDBatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs can be shared by several tables of the same dataset. Schemas already registered
            ' under this target namespace are checked first so that xs does not get a second copy.
            ' If nothing matches, the loop ends and the schema is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema, so it is emptied before each
                        ' write. Without this, bytes left from the previous, longer schema would
                        ' trail the new ones.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test. Schemas of different sizes are never
                        ' compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step for as long as their bytes agree. Each
                            ' ReadByte moves its stream on by one byte per test.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This also runs on the early Return above, so both streams are closed
                    ' whichever way the method ends.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new to xs or no registered schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupCreditNoteDOpticalLensDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteDOpticalLensRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' Rows of this table are written to XML under this name.
            Me.TableName = "AcSupCreditNoteDOpticalLens"
            ' Column setup runs between BeginInit and EndInit, so constraints are applied once at
            ' EndInit rather than column by column.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The table passed in must belong to a dataset. If its DataSet is Nothing, the
            ' comparisons below throw NullReferenceException.
            MyBase.New()
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the dataset's, so settings the
            ' table inherits keep following the dataset. Columns and rows are not copied here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied as they are, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the table's contents from the stream, but the private column
            ' fields are not part of it. InitVars runs next so that the column properties do not
            ' return Nothing.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcSupCreditNoteDOpticalLensIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if called before the columns exist.
                Return Me.columnAcSupCreditNoteDOpticalLensID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcSupCreditNoteMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property

        ''' <summary>
        ''' Right and Left columns are independent. Nothing here copies a value from one side to the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightSPHSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightSPHSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightCYLSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightCYLSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightAXISSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightAXISSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightPRISMSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightPRISMSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightVASpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightVASpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightNearAddSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightNearAddSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftSPHSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftSPHSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftCYLSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCYLSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftAXISSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftAXISSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftPRISMSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftPRISMSpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftVASpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftVASpec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftNearAddSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftNearAddSpec
            End Get
        End Property

        ''' <summary>
        ''' Read columns are separate from the Spec columns above, and an edit to one leaves the
        ''' other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightSPHReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightSPHRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightCYLReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightCYLRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightAXISReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightAXISRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightPRISMReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightPRISMRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RightVAReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightVARead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftSPHReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftSPHRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftCYLReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftCYLRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftAXISReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftAXISRead
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LeftPRISMReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftPRISMRead
            End Get
        End Property

    End Class

End Class

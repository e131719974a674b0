' Holds purchase order data in a typed DataSet: a table of file attachments, each keyed by a
' string ID and tied to an order by a master ID, and a master order table whose columns cover
' supplier, location, dates, term, item and document totals, currency and local-currency amounts,
' and remarks. For the file table, InitClass builds the column schema and constraints. Its
' row-factory overrides make the base DataTable produce typed rows, and its row events are passed
' on as typed events after the base handlers run. GetTypedTableSchema supplies the XML schema type
' used when a table is serialized, and it adds the dataset schema to the caller's set unless a
' byte-identical one is already there. The master table can be built fresh, copied from another
' table's settings, or restored from serialized data, and it exposes its columns through read-only
' properties.
Partial Public Class ims21180AcSupPurchaseOrderMDM
  Inherits DataSet

    Partial Public Class AcSupPurchaseOrderFileDataTable
        Inherits TypedTableBase(Of AcSupPurchaseOrderFileRow)

        ''' <summary>
        ''' Creates the columns one by one and adds each to Columns. The order of adding sets each
        ''' column's ordinal, so any code reading a row by index depends on this order. Constraints
        ''' and limits are applied only after every column exists, because they refer to the column
        ''' objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes this value as a child element, not an attribute, when the
            ' table is saved to or read from XML. The same holds for every other column here.
            Me.columnAcSupPurchaseOrderFileID = New Global.System.Data.DataColumn("AcSupPurchaseOrderFileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcSupPurchaseOrderFileID)
            Me.columnAcSupPurchaseOrderMID = New Global.System.Data.DataColumn("AcSupPurchaseOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAcSupPurchaseOrderMID)
            Me.columnFileDisplaySeq = New Global.System.Data.DataColumn("FileDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFileDisplaySeq)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFileName)
            Me.columnFileDescription = New Global.System.Data.DataColumn("FileDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFileDescription)
            ' The attachment content is held as a raw byte array. It is not made non-null below,
            ' so a row may carry no content at all. MaxLength only limits string columns, so no
            ' size limit is set for this column.
            Me.columnFileAttachment = New Global.System.Data.DataColumn("FileAttachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFileAttachment)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreateBy)
            ' Both date columns accept DBNull because nothing below sets AllowDBNull to false for
            ' them.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStamp)
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key. Rows.Find can then look rows up by file ID, and adding a second row with an
            ' existing ID throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupPurchaseOrderFile", New Global.System.Data.DataColumn() {Me.columnAcSupPurchaseOrderFileID}, true))
            ' A row whose file ID is DBNull is rejected when it is added to the table. Setting
            ' Unique matches the primary-key constraint above.
            Me.columnAcSupPurchaseOrderFileID.AllowDBNull = false
            Me.columnAcSupPurchaseOrderFileID.Unique = true
            ' Assigning a string longer than 40 characters to the file ID throws an
            ' ArgumentException at the moment it is set, not when it is saved.
            Me.columnAcSupPurchaseOrderFileID.MaxLength = 40
            ' Every file row must name the order it belongs to, in at most 20 characters.
            Me.columnAcSupPurchaseOrderMID.AllowDBNull = false
            Me.columnAcSupPurchaseOrderMID.MaxLength = 20
            Me.columnFileDisplaySeq.AllowDBNull = false
            ' FileName and FileDescription are both required and capped at 100 characters. An
            ' empty string still passes, because only DBNull is rejected.
            Me.columnFileName.AllowDBNull = false
            Me.columnFileName.MaxLength = 100
            Me.columnFileDescription.AllowDBNull = false
            Me.columnFileDescription.MaxLength = 100
            ' The user columns are limited to 20 characters but may stay null, so a new row can
            ' leave them empty.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required. A row left with Stamp as DBNull is refused when it is added to
            ' Rows.
            Me.columnStamp.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupPurchaseOrderFileRow() As AcSupPurchaseOrderFileRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast always succeeds. The
            ' row stays detached until it is passed to Rows.Add.
            Return CType(Me.NewRow,AcSupPurchaseOrderFileRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this whenever it makes a row, whether through NewRow,
            ' loading or merging. As a result, every row in this table is the typed row class.
            Return New AcSupPurchaseOrderFileRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type to create row arrays of the right element type, for
            ' example the arrays returned by Select.
            Return GetType(AcSupPurchaseOrderFileRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' handlers of the typed event. Both see the same row and the same DataRowAction.
            MyBase.OnRowChanged(e)
            RaiseEvent AcSupPurchaseOrderFileRowChanged(Me, New AcSupPurchaseOrderFileRowChangeEvent(CType(e.Row,AcSupPurchaseOrderFileRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied. An exception thrown by a handler of either event
            ' propagates out of this override and back into the operation that made the change.
            MyBase.OnRowChanging(e)
            RaiseEvent AcSupPurchaseOrderFileRowChanging(Me, New AcSupPurchaseOrderFileRowChangeEvent(CType(e.Row,AcSupPurchaseOrderFileRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By now the row is in the Deleted state. Reading its current values throws, so
            ' handlers must ask for DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            RaiseEvent AcSupPurchaseOrderFileRowDeleted(Me, New AcSupPurchaseOrderFileRowChangeEvent(CType(e.Row,AcSupPurchaseOrderFileRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires while the row is still intact, so handlers can still read its current values
            ' here.
            MyBase.OnRowDeleting(e)
            RaiseEvent AcSupPurchaseOrderFileRowDeleting(Me, New AcSupPurchaseOrderFileRowChangeEvent(CType(e.Row,AcSupPurchaseOrderFileRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupPurchaseOrderFileRow(ByVal row As AcSupPurchaseOrderFileRow)
            ' Rows.Remove deletes the row and accepts the change at once, so no Deleted-state row
            ' remains for a later database update. A deletion meant to reach the database goes
            ' through the row's Delete method.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Returns the complex type that describes this table when it is serialized to XML. It also
        ''' ensures the schema of the whole dataset is present in xs, so a caller that serializes
        ''' several tables ends up holding that schema only once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is made only to read its Namespace and its serializable
            ' schema. No rows are used.
            Dim ds As ims21180AcSupPurchaseOrderMDM = New ims21180AcSupPurchaseOrderMDM()
            ' The first wildcard accepts from zero to an unbounded number of elements in the XML
            ' Schema namespace, because a MaxOccurs of Decimal.MaxValue is read as unbounded. Lax
            ' processing validates those elements only when a declaration for them is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DiffGram namespace, which
            ' carries the row data. MaxOccurs is left at its default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the dataset namespace and the table type name, so a
            ' reader can match the XML to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcSupPurchaseOrderFileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is built here once and reused both for the comparison below and
            ' for the final Add.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, each one is written to
            ' s2 and compared byte for byte with s1. For example, when two tables of this dataset
            ' are serialized together, the second call finds the schema added by the first and
            ' returns early without adding a copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so bytes from an
                        ' earlier, longer schema cannot remain past the new end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream, so both positions advance
                            ' together. The loop stops at the end of s1 or at the first byte that
                            ' differs. For two 500-byte schemas that differ at byte 120, the loop
                            ' leaves s1 at position 120, not 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaches its end only if every byte matched, and only then is the
                            ' existing schema treated as identical.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early or
                    ' falls through to Add.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds nothing under this namespace, or when no schema in it matched
            ' byte for byte. In the second case a schema with the same namespace but different
            ' content is already in the set when this one is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupPurchaseOrderMDataTable
        Inherits TypedTableBase(Of AcSupPurchaseOrderMRow)

        ''' <summary>
        ''' The table name is set before the columns are built. BeginInit and EndInit wrap InitClass
        ''' so that column and constraint setup is completed together at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupPurchaseOrderM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only settings from an existing table, not its columns or rows. table.DataSet must
        ''' not be Nothing, because each comparison below reads from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. A setting that the source inherits from its dataset is left
            ' inherited here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-US" against "en-US" is
            ' equal, so nothing is assigned.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the table from the serialized info first. InitVars runs
        ''' only afterwards, and InitClass is not called, so the columns come from the serialized
        ''' data rather than being built again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupPurchaseOrderMIDColumn() As DataColumn
            Get
                ' Each column property returns the DataColumn object as it is. Callers can pass it
                ' to a row's indexer, to IsNull or to a DataView instead of a name string, which
                ' avoids a lookup by name and makes a renamed column fail at compile time.
                Return Me.columnAcSupPurchaseOrderMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierIDColumn() As DataColumn
            Get
                Return Me.columnAcSupplierID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationIDColumn() As DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDateColumn() As DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeliveryDateColumn() As DataColumn
            Get
                Return Me.columnDeliveryDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTermIDColumn() As DataColumn
            Get
                Return Me.columnAcTermID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGrossTotalColumn() As DataColumn
            Get
                Return Me.columnDocumentItemGrossTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemDiscountTotalColumn() As DataColumn
            Get
                Return Me.columnDocumentItemDiscountTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTaxTotalColumn() As DataColumn
            Get
                Return Me.columnDocumentItemTaxTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceColumn() As DataColumn
            Get
                Return Me.columnDocumentItemTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDiscountTypeColumn() As DataColumn
            Get
                Return Me.columnDocumentDiscountType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDiscountAmountColumn() As DataColumn
            Get
                Return Me.columnDocumentDiscountAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNetAmountColumn() As DataColumn
            Get
                ' The amount columns are exposed one by one, the same way as the rest. Any
                ' relationship between them, such as net, final and cent balance, is kept by the
                ' code that fills the rows, not by these accessors.
                Return Me.columnDocumentNetAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentCentBalanceColumn() As DataColumn
            Get
                Return Me.columnDocumentCentBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentFinalAmountColumn() As DataColumn
            Get
                Return Me.columnDocumentFinalAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCurrencyIDColumn() As DataColumn
            Get
                Return Me.columnAcCurrencyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemTaxTotalColumn() As DataColumn
            Get
                Return Me.columnDocumentLocalItemTaxTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemTotalPriceColumn() As DataColumn
            Get
                Return Me.columnDocumentLocalItemTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalDiscountAmountColumn() As DataColumn
            Get
                Return Me.columnDocumentLocalDiscountAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalNetAmountColumn() As DataColumn
            Get
                ' The local-currency amounts have their own columns, separate from the
                ' document-currency columns. Reading one column does not read or convert the
                ' other.
                Return Me.columnDocumentLocalNetAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalCentBalanceColumn() As DataColumn
            Get
                Return Me.columnDocumentLocalCentBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalFinalAmountColumn() As DataColumn
            Get
                Return Me.columnDocumentLocalFinalAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefDocumentNoColumn() As DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property

        ''' <summary>
        ''' The note column is the last accessor. Like the others, it does no checking and simply
        ''' returns the column field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As DataColumn
            Get
                Return Me.columnDocumentNote
            End Get
        End Property
    End Class

End Class

' Holds part of a typed DataSet for stock receive documents: a table of batch lines with strongly
' typed rows, and the typed row class for receive detail lines. InitClass builds the batch table's
' columns, primary key and constraints, and InitVars binds the cached column fields to those
' columns by name again after a clone, so the two must use the same column names. Rows come from
' NewRow, which calls NewRowFromBuilder so that every row is the typed class; they are filled from
' an ordered value array and then added. Base row change and delete notifications are raised again
' as typed events. GetTypedTableSchema publishes the table's XML schema and adds the dataset
' schema to a schema set only when an identical copy is not already there.
Imports System.IO
Imports System.Xml.Schema

Partial Public Class ims21320AcStockReceiveMDM
    Inherits DataSet

    Partial Public Class AcStockReceiveDBatchDataTable
        Inherits TypedTableBase(Of AcStockReceiveDBatchRow)

        ''' <summary>
        ''' Adds a row the caller has already filled, normally one from NewAcStockReceiveDBatchRow.
        ''' Rows.Add checks the row at this point, so a duplicate or null AcStockReceiveDBatchID, or
        ''' a null in any other non-nullable column, throws and the row stays detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcStockReceiveDBatchRow(ByVal row As AcStockReceiveDBatchRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The parameters are in the same order as the
        ''' columns created in InitClass, and that order is what makes the positional array below
        ''' land in the right columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcStockReceiveDBatchRow(ByVal AcStockReceiveDBatchID As String, ByVal AcStockReceiveMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal StockBatchNumber As String, ByVal ItemQuantity As Decimal, ByVal ItemRemark1 As String, ByVal ItemRemark2 As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal MatchIsActive As String, ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchItemNo As Integer, ByVal StockBatchAdmissionDate As Date, ByVal StockBatchExpiryDate As Date, ByVal StockBatchManufactureDate As Date, ByVal Remark1 As String, ByVal Remark2 As String, ByVal Remark3 As String) As AcStockReceiveDBatchRow
            ' NewRow returns a detached row that already has this table's schema. The cast
            ' succeeds because NewRowFromBuilder returns the typed row class.
            Dim rowAcStockReceiveDBatchRow As AcStockReceiveDBatchRow = CType(Me.NewRow, AcStockReceiveDBatchRow)
            ' Array positions map to column ordinals, for example index 0 is
            ' AcStockReceiveDBatchID and index 8 is ItemQuantity. Dates and integers are value
            ' types here, so this overload always stores a real value in them, including the
            ' nullable date columns.
            Dim columnValuesArray() As Object = New Object() {AcStockReceiveDBatchID, AcStockReceiveMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, StockBatchNumber, ItemQuantity, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, StockBatchAdmissionDate, StockBatchExpiryDate, StockBatchManufactureDate, Remark1, Remark2, Remark3}
            ' Assigning ItemArray converts and checks each value against its column. A string
            ' longer than the column's MaxLength, such as a 21-character AcCompanyID, throws here
            ' before the row is added.
            rowAcStockReceiveDBatchRow.ItemArray = columnValuesArray
            ' Adding the row enforces the unique key and the non-null rules. If it fails, the
            ' exception propagates and nothing is returned.
            Me.Rows.Add(rowAcStockReceiveDBatchRow)
            Return rowAcStockReceiveDBatchRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcStockReceiveDBatchID(ByVal AcStockReceiveDBatchID As String) As AcStockReceiveDBatchRow
            ' Rows.Find searches the primary key, which exists only because InitClass adds the key
            ' constraint with isPrimaryKey True. The array has a single element because the key
            ' has one column, and the result is Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {AcStockReceiveDBatchID}), AcStockReceiveDBatchRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but not the data, and it creates the new table
            ' through CreateInstance. The new table's cached column fields are then bound by
            ' InitVars, because typed accessors that rely on them would otherwise fail.
            Dim cln As AcStockReceiveDBatchDataTable = CType(MyBase.Clone, AcStockReceiveDBatchDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class means Clone and similar base operations produce
            ' AcStockReceiveDBatchDataTable rather than a plain DataTable, so the cast in Clone
            ' holds.
            Return New AcStockReceiveDBatchDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Each lookup is by column name. A name that does not exist in Columns yields Nothing,
            ' so renaming a column in InitClass requires the same change in this method.
            Me.columnAcStockReceiveDBatchID = MyBase.Columns("AcStockReceiveDBatchID")
            Me.columnAcStockReceiveMID = MyBase.Columns("AcStockReceiveMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnStockBatchNumber = MyBase.Columns("StockBatchNumber")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnStockBatchAdmissionDate = MyBase.Columns("StockBatchAdmissionDate")
            Me.columnStockBatchExpiryDate = MyBase.Columns("StockBatchExpiryDate")
            Me.columnStockBatchManufactureDate = MyBase.Columns("StockBatchManufactureDate")
            Me.columnRemark1 = MyBase.Columns("Remark1")
            Me.columnRemark2 = MyBase.Columns("Remark2")
            Me.columnRemark3 = MyBase.Columns("Remark3")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Columns are added in the order that fixes their ordinals, and
            ' AddAcStockReceiveDBatchRow's value array depends on that order. Inserting or moving
            ' a column here shifts every later value in that array.
            Me.columnAcStockReceiveDBatchID = New DataColumn("AcStockReceiveDBatchID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockReceiveDBatchID)
            Me.columnAcStockReceiveMID = New DataColumn("AcStockReceiveMID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockReceiveMID)
            Me.columnItemNo = New DataColumn("ItemNo", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New DataColumn("AcCompanyID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New DataColumn("AcStockID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New DataColumn("AcStockUOMID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockBatchNumber = New DataColumn("StockBatchNumber", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchNumber)
            Me.columnItemQuantity = New DataColumn("ItemQuantity", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemRemark1 = New DataColumn("ItemRemark1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New DataColumn("ItemRemark2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnCreateBy = New DataColumn("CreateBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New DataColumn("CreateDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New DataColumn("EditBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New DataColumn("EditDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New DataColumn("Stamp", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnMatchIsActive = New DataColumn("MatchIsActive", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New DataColumn("MatchType", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New DataColumn("MatchDocumentNo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New DataColumn("MatchItemNo", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.columnStockBatchAdmissionDate = New DataColumn("StockBatchAdmissionDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchAdmissionDate)
            Me.columnStockBatchExpiryDate = New DataColumn("StockBatchExpiryDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchExpiryDate)
            Me.columnStockBatchManufactureDate = New DataColumn("StockBatchManufactureDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchManufactureDate)
            Me.columnRemark1 = New DataColumn("Remark1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark1)
            Me.columnRemark2 = New DataColumn("Remark2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark2)
            Me.columnRemark3 = New DataColumn("Remark3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark3)
            ' Passing True makes this unique constraint the table's PrimaryKey, which
            ' FindByAcStockReceiveDBatchID needs. It covers AcStockReceiveDBatchID alone.
            Me.Constraints.Add(New UniqueConstraint("PK_AcStockReceiveDSerial", New DataColumn() {Me.columnAcStockReceiveDBatchID}, True))
            ' A non-null, unique key: two rows with the same ID, or a row with no ID, are rejected
            ' when the row is added or when the value is changed in an attached row.
            Me.columnAcStockReceiveDBatchID.AllowDBNull = False
            Me.columnAcStockReceiveDBatchID.Unique = True
            Me.columnAcStockReceiveDBatchID.Caption = "Record ID"
            ' The MaxLength values in this method are enforced when a value is set. For example, a
            ' 41-character batch ID is refused, while 40 characters are accepted.
            Me.columnAcStockReceiveDBatchID.MaxLength = 40
            Me.columnAcStockReceiveMID.AllowDBNull = False
            Me.columnAcStockReceiveMID.Caption = "Document Number"
            Me.columnAcStockReceiveMID.MaxLength = 20
            ' ItemNo and ItemDisplaySeq are required, but no uniqueness is declared for them, so
            ' two lines in the same document may share an ItemNo.
            Me.columnItemNo.AllowDBNull = False
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = False
            Me.columnItemDisplaySeq.Caption = "Display Seq"
            Me.columnAcCompanyID.AllowDBNull = False
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = False
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = False
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockBatchNumber.AllowDBNull = False
            Me.columnStockBatchNumber.Caption = "Batch Number"
            Me.columnStockBatchNumber.MaxLength = 40
            Me.columnItemQuantity.AllowDBNull = False
            Me.columnItemQuantity.Caption = "Quantity"
            ' Columns below that are not marked AllowDBNull False accept DBNull: the item and
            ' general remarks, the create and edit fields, the match type and document, and the
            ' three batch dates.
            Me.columnItemRemark1.Caption = "Remark 1"
            Me.columnItemRemark2.Caption = "Remark 2"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required even though it has no caption, so every added row must supply an
            ' integer for it.
            Me.columnStamp.AllowDBNull = False
            ' MatchIsActive is required and limited to one character, so only a single-character
            ' flag value fits.
            Me.columnMatchIsActive.AllowDBNull = False
            Me.columnMatchIsActive.Caption = "Match Is Active"
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.Caption = "Match Document"
            Me.columnMatchDocumentNo.MaxLength = 20
            ' MatchItemNo must be present even when MatchDocumentNo and MatchType are left null,
            ' so an unmatched line still needs some integer here.
            Me.columnMatchItemNo.AllowDBNull = False
            Me.columnMatchItemNo.Caption = "Match Item Number"
            Me.columnStockBatchAdmissionDate.Caption = "Admission Date"
            Me.columnStockBatchExpiryDate.Caption = "Expiry Date"
            Me.columnStockBatchManufactureDate.Caption = "Manufacture Date"
            Me.columnRemark1.Caption = "Remark 1"
            Me.columnRemark2.Caption = "Remark 2"
            Me.columnRemark3.Caption = "Remark 3"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcStockReceiveDBatchRow() As AcStockReceiveDBatchRow
            ' Returns a detached row that is not yet in Rows. The caller fills it and then adds it
            ' with AddAcStockReceiveDBatchRow, and Find cannot see it before that.
            Return CType(Me.NewRow, AcStockReceiveDBatchRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow creates rows through this override, which is why every row in this
            ' table can be cast to AcStockReceiveDBatchRow.
            Return New AcStockReceiveDBatchRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type it holds, so typed rows are used when the base
            ' class creates row arrays.
            Return GetType(AcStockReceiveDBatchRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first so the standard RowChanged event fires before the typed
            ' one. The backing delegate field is checked so that a typed wrapper is built only
            ' when something has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockReceiveDBatchRowChangedEvent) Is Nothing) Then
                ' e.Action carries the kind of change, such as an add or a commit, into the typed
                ' event unchanged.
                RaiseEvent AcStockReceiveDBatchRowChanged(Me, New AcStockReceiveDBatchRowChangeEvent(CType(e.Row, AcStockReceiveDBatchRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before a change is applied. A handler that throws here stops the change, so
            ' subscribers can use this event to validate rows.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockReceiveDBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockReceiveDBatchRowChanging(Me, New AcStockReceiveDBatchRowChangeEvent(CType(e.Row, AcStockReceiveDBatchRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after a row is marked deleted. Reading the deleted row's current column values
            ' at this point throws, so handlers should read the Original version or only the key.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockReceiveDBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockReceiveDBatchRowDeleted(Me, New AcStockReceiveDBatchRowChangeEvent(CType(e.Row, AcStockReceiveDBatchRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before deletion while the row's values can still be read, and throwing from a
            ' handler prevents the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockReceiveDBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockReceiveDBatchRowDeleting(Me, New AcStockReceiveDBatchRowChangeEvent(CType(e.Row, AcStockReceiveDBatchRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcStockReceiveDBatchRow(ByVal row As AcStockReceiveDBatchRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted. The removal is
            ' therefore not tracked as a pending change, and a later update to a data source will
            ' not see it as a deletion.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds the complex type used when this table is serialized as its own XML element.
            ' The sequence allows any number of XML Schema elements, followed by one required
            ' DiffGram element.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh dataset instance supplies the namespace and the full schema without touching
            ' any caller's data.
            Dim ds As ims21320AcStockReceiveMDM = New ims21320AcStockReceiveMDM()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue marks the schema element as unbounded, and MinOccurs 0 above lets
            ' it be absent.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A minimum of one means the serialized form must contain the DiffGram section that
            ' carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes let a reader check that the XML belongs to this dataset's namespace
            ' and to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockReceiveDBatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is written into the set only once. The block below looks for an
            ' identical copy already registered under the same target namespace.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' If no schema in the set has this target namespace, the comparison is skipped and the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate schema in
                    ' the set is then serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' s2 is cleared and reused for each candidate, so bytes left from a longer
                        ' earlier schema cannot affect the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas that differ in serialized length cannot be identical, so only
                        ' those of equal length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both positions advance together until a byte differs or s1 is
                            ' exhausted. Because the lengths are equal, s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched, so the set already
                            ' holds this schema and the type is returned without adding a
                            ' duplicate. For example, a second call with the same set ends here.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams even when the method returns early
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched byte for byte,
            ' so the dataset schema is added and the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcStockReceiveDRow
        Inherits DataRow

        ''' <summary>
        ''' Rows are created only through a DataRowBuilder from within the assembly. The owning
        ''' table is cached in typed form so that each property can reach its column objects without
        ''' a cast on every access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcStockReceiveD = CType(Me.Table, AcStockReceiveDDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockReceiveDID() As String
            Get
                ' The getters for the non-nullable key and numeric columns cast directly. If the
                ' stored value is DBNull, the cast throws InvalidCastException, which these
                ' getters do not catch.
                Return CType(Me(Me.tableAcStockReceiveD.AcStockReceiveDIDColumn), String)
            End Get
            Set(ByVal value As String)
                ' Setting the value goes through the DataRow indexer, so column type, MaxLength
                ' and non-null rules apply and row change events fire.
                Me(Me.tableAcStockReceiveD.AcStockReceiveDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockReceiveMID() As String
            Get
                Return CType(Me(Me.tableAcStockReceiveD.AcStockReceiveMIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockReceiveD.AcStockReceiveMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemNo() As Integer
            Get
                ' Integer columns return the stored value through a direct cast. Use ItemNo as
                ' stored and do not assume it matches the display order, which ItemDisplaySeq
                ' holds separately.
                Return CType(Me(Me.tableAcStockReceiveD.ItemNoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcStockReceiveD.ItemNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcStockReceiveD.ItemDisplaySeqColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockReceiveD.ItemDisplaySeqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockReceiveD.AcCompanyIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockReceiveD.AcCompanyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcStockReceiveD.AcStockIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockReceiveD.AcStockIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockReceiveD.AcStockUOMIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockReceiveD.AcStockUOMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemUnitCost() As Decimal
            Get
                ' ItemUnitCost, ItemUnitPrice, ItemTotalCost and ItemTotalPrice are stored
                ' independently. Nothing in this class derives a total from quantity times unit
                ' value, so the caller must keep them consistent.
                Return CType(Me(Me.tableAcStockReceiveD.ItemUnitCostColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockReceiveD.ItemUnitCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockReceiveD.ItemUnitPriceColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockReceiveD.ItemUnitPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcStockReceiveD.ItemQuantityColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockReceiveD.ItemQuantityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemTotalCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockReceiveD.ItemTotalCostColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockReceiveD.ItemTotalCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockReceiveD.ItemTotalPriceColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockReceiveD.ItemTotalPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark1() As String
            Get
                Try
                    ' Remark columns may hold DBNull. The cast then fails, and the Catch converts
                    ' that failure into a StrongTypingException that names the column, keeping the
                    ' original exception as the inner exception.
                    Return CType(Me(Me.tableAcStockReceiveD.ItemRemark1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ItemRemark1' in table 'AcStockReceiveD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter takes any string, but reading the column back while it holds DBNull
                ' throws, so callers reading optional remarks should be ready for that exception.
                Me(Me.tableAcStockReceiveD.ItemRemark1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark2() As String
            Get
                Try
                    ' Behaves the same as ItemRemark1: DBNull in the second remark column is
                    ' reported as a StrongTypingException instead of an InvalidCastException.
                    Return CType(Me(Me.tableAcStockReceiveD.ItemRemark2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ItemRemark2' in table 'AcStockReceiveD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockReceiveD.ItemRemark2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark3() As String
            Get
                Try
                    ' The third remark follows the same pattern, so all three optional remarks on
                    ' a detail line raise the same exception type when they are empty in the
                    ' database sense.
                    Return CType(Me(Me.tableAcStockReceiveD.ItemRemark3Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ItemRemark3' in table 'AcStockReceiveD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockReceiveD.ItemRemark3Column) = value
            End Set
        End Property

    End Class

End Class

' Defines part of the ims21110AcStockOpeningMDM typed DataSet: the batch-line table
' AcStockOpeningDBatchDataTable and the strongly typed row AcStockOpeningDRow, which belongs to
' the AcStockOpeningDDataTable table. InitClass builds the batch table's columns, its primary-key
' constraint and the null and length rules that rows added later must satisfy. The table's row
' factory overrides make NewRow and loads produce AcStockOpeningDBatchRow objects. Its change and
' delete overrides re-raise the base notifications as typed events after the base handlers have
' run. GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema
' to a schema set without duplicating it. AcStockOpeningDRow exposes its columns as properties
' that read and write through the owning table's column objects, and turns DBNull on optional
' columns into StrongTypingException.
Option Strict Off
Option Explicit On

Partial Public Class ims21110AcStockOpeningMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockOpeningDBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockOpeningDBatchRow)
        
        ''' <summary>
        ''' Builds the table's schema in one pass. Each DataColumn is created, stored in its field
        ''' and added to Columns, and the order of the Add calls fixes the column ordinals that
        ''' ItemArray and positional loads rely on. Constraints and column rules are applied only
        ''' after all columns exist, because the unique constraint refers to a column object that
        ''' must already be in the table. Columns are created with no default value, so a new row
        ''' starts with DBNull in each of them until a value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The record key is a String. With the constraint and settings below, it must be
            ' present, unique within the table and at most 40 characters long.
            Me.columnAcStockOpeningDBatchID = New Global.System.Data.DataColumn("AcStockOpeningDBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockOpeningDBatchID)
            Me.columnAcStockOpeningMID = New Global.System.Data.DataColumn("AcStockOpeningMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockOpeningMID)
            ' ItemNo is an Integer while ItemDisplaySeq is a Decimal, so the display sequence can
            ' hold values such as 1.5 that the item number cannot.
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            ' Stock and unit identifiers are plain strings. No DataRelation or foreign-key
            ' constraint is created here, so this method does not check their values against any
            ' other table.
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockBatchNumber = New Global.System.Data.DataColumn("StockBatchNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchNumber)
            ' ItemQuantity is Decimal, so fractional quantities such as 2.5 are stored without
            ' rounding. No range check is applied, so the table accepts zero or negative values.
            Me.columnItemQuantity = New Global.System.Data.DataColumn("ItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are Date columns that are left nullable below, so a row can
            ' exist before either audit date is filled in.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is an Integer that is made required later; nothing in this method increments
            ' or compares it.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            ' The four Match columns share a prefix but get different rules below: MatchIsActive
            ' and MatchItemNo are required, while MatchType and MatchDocumentNo are optional.
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.columnRemark3 = New Global.System.Data.DataColumn("Remark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark3)
            ' None of the three batch dates is marked required, so each can hold DBNull
            ' independently of the others.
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
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key. Rows.Find then looks rows up by AcStockOpeningDBatchID, and adding a second row
            ' with an existing ID raises a ConstraintException. The constraint name is used as
            ' given and does not have to match the table name.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockOpeningDSerial", New Global.System.Data.DataColumn() {Me.columnAcStockOpeningDBatchID}, true))
            ' AllowDBNull False makes adding a row whose ID is still DBNull fail with
            ' NoNullAllowedException. MaxLength 40 makes assigning a 41-character string throw at
            ' the moment the value is set. The Caption is only a display label and does not change
            ' the column name used in lookups or XML.
            Me.columnAcStockOpeningDBatchID.AllowDBNull = false
            Me.columnAcStockOpeningDBatchID.Unique = true
            Me.columnAcStockOpeningDBatchID.Caption = "Record ID"
            Me.columnAcStockOpeningDBatchID.MaxLength = 40
            ' From here the document, item, company, stock, unit, batch and quantity columns are
            ' required. Their starting value is DBNull, so each must be assigned before the row is
            ' added to the table.
            Me.columnAcStockOpeningMID.AllowDBNull = false
            Me.columnAcStockOpeningMID.Caption = "Document Number"
            Me.columnAcStockOpeningMID.MaxLength = 20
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
            ' The remark and audit columns from here get captions but no AllowDBNull rule, so they
            ' stay nullable. ItemRemark1 and ItemRemark2 also get no MaxLength, so the table does
            ' not limit their length.
            Me.columnItemRemark1.Caption = "Item Remark 1"
            Me.columnItemRemark2.Caption = "Item Remark 2"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required but gets no caption, so its caption falls back to the column name.
            Me.columnStamp.AllowDBNull = false
            ' MatchIsActive is required and limited to one character, so assigning any longer
            ' string is rejected.
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.Caption = "Match Is Active"
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.Caption = "Match Document"
            Me.columnMatchDocumentNo.MaxLength = 20
            ' MatchItemNo is required even though MatchType and MatchDocumentNo may be DBNull, so
            ' a row with no match document still needs an integer here.
            Me.columnMatchItemNo.AllowDBNull = false
            Me.columnMatchItemNo.Caption = "Match Item Number"
            Me.columnRemark3.Caption = "Remark 3"
            ' The batch dates have only captions. Any date is accepted, and no order between
            ' admission, manufacture and expiry dates is enforced.
            Me.columnStockBatchAdmissionDate.Caption = "Admission Date"
            Me.columnStockBatchExpiryDate.Caption = "Expiry Date"
            Me.columnStockBatchManufactureDate.Caption = "Manufacture Date"
            Me.columnRemark1.Caption = "Remark 1"
            Me.columnRemark2.Caption = "Remark 2"
        End Sub
        
        ''' <summary>
        ''' Returns a detached row created through NewRow. NewRow calls NewRowFromBuilder, which is
        ''' why the cast to AcStockOpeningDBatchRow succeeds. The row is not in the table until
        ''' Rows.Add is called, and that call enforces the required columns and the primary key set
        ''' up in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockOpeningDBatchRow() As AcStockOpeningDBatchRow
            Return CType(Me.NewRow,AcStockOpeningDBatchRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row object, including for NewRow
        ''' and when rows are loaded. Rows in this table are therefore AcStockOpeningDBatchRow
        ''' objects, and the casts in the event overrides below hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockOpeningDBatchRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so members that return arrays of rows
        ''' build arrays of AcStockOpeningDBatchRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockOpeningDBatchRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so subscribers to the untyped RowChanged event are notified
        ''' before the typed one. The null check skips building event arguments when nothing is
        ''' subscribed to AcStockOpeningDBatchRowChanged. e.Action, such as Add or Change, is passed
        ''' through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockOpeningDBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockOpeningDBatchRowChanged(Me, New AcStockOpeningDBatchRowChangeEvent(CType(e.Row,AcStockOpeningDBatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. As with the base RowChanging event, an exception
        ''' thrown by a handler stops the change, so typed handlers can reject a row here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockOpeningDBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockOpeningDBatchRowChanging(Me, New AcStockOpeningDBatchRowChangeEvent(CType(e.Row,AcStockOpeningDBatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed here has already been marked deleted, so a handler that reads its current
        ''' column values gets a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockOpeningDBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockOpeningDBatchRowDeleted(Me, New AcStockOpeningDBatchRowChangeEvent(CType(e.Row,AcStockOpeningDBatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values can still be
        ''' read. Typed handlers that need the row's data belong here rather than in the Deleted
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockOpeningDBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockOpeningDBatchRowDeleting(Me, New AcStockOpeningDBatchRowChangeEvent(CType(e.Row,AcStockOpeningDBatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately instead of marking it
        ''' deleted as Delete does. No deletion is recorded for a later database update, and the row
        ''' becomes detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockOpeningDBatchRow(ByVal row As AcStockOpeningDBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table when it is serialized inside
        ''' another schema, and makes sure the DataSet's own schema is present in xs. The returned
        ''' type holds a sequence of two wildcard elements plus two fixed attributes. The comparison
        ''' below only decides whether dsSchema is added to xs; both return paths hand back the same
        ''' type object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and serializable
            ' schema; no data is loaded into it.
            Dim ds As ims21110AcStockOpeningMDM = New ims21110AcStockOpeningMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, such
            ' as an inline schema, and validates them laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an XmlSchemaParticle expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace. MaxOccurs
            ' keeps its default of 1, so exactly one is expected.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values require any instance of this type to carry exactly the
            ' DataSet namespace and the table type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockOpeningDBatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The TargetNamespace of the DataSet's schema selects the candidate schemas already in
            ' xs, and its written bytes are what each candidate is compared against.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds no schema for that namespace, the comparison is skipped and dsSchema
            ' is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two in-memory streams hold serialized bytes: s1 keeps dsSchema once, and s2 is
                ' refilled for each candidate.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so bytes from
                        ' the previous candidate cannot leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out without reading any bytes. For
                        ' example, a 2,000-byte dsSchema against a 2,010-byte candidate moves
                        ' straight on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left them positioned at
                            ' their ends.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass. It stops when s1's
                            ' position reaches its length or when a pair of bytes differs. For two
                            ' identical 3-byte schemas the position goes 0, 1, 2, 3, and the check
                            ' below then returns type.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position has reached its length, the method returns
                            ' without calling xs.Add, so the schema is not registered a second
                            ' time. Otherwise the outer loop moves on to the next candidate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early on a
                    ' match, finishes the loop or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate ended the comparison
            ' early. dsSchema is then added to xs before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcStockOpeningDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are built from a DataRowBuilder, so this constructor is Friend and takes no column
        ''' values. The cast caches the owning table as AcStockOpeningDDataTable so each property
        ''' can reach its column objects directly. It throws InvalidCastException if the row's table
        ''' is of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcStockOpeningD = CType(Me.Table,AcStockOpeningDDataTable)
        End Sub
        
        ''' <summary>
        ''' Each property indexes the row by a DataColumn object from the cached table, which reads
        ''' the current version of the value; on a deleted row that read throws
        ''' DeletedRowInaccessibleException. Getters without a Try block, such as this one, do no
        ''' DBNull handling, so reading before a value is assigned raises a plain
        ''' InvalidCastException. Setters assign through the same indexer, where the column's type
        ''' and length rules apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockOpeningDID() As String
            Get
                Return CType(Me(Me.tableAcStockOpeningD.AcStockOpeningDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.AcStockOpeningDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockOpeningMID() As String
            Get
                Return CType(Me(Me.tableAcStockOpeningD.AcStockOpeningMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.AcStockOpeningMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemNo and ItemDisplaySeq are separate columns, and setting one does not update the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockOpeningD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcStockOpeningD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockOpeningD.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemUnitCost, ItemUnitPrice, ItemQuantity, ItemTotalCost and ItemTotalPrice are stored
        ''' independently. Nothing in this class multiplies unit values by quantity, so changing
        ''' ItemQuantity from 2 to 3 leaves ItemTotalCost at whatever was last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemUnitCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemUnitCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemQuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemTotalCost is returned exactly as stored. This property does not keep it equal to
        ''' unit cost times quantity, such as 4.50 × 2 = 9.00.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemTotalCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockOpeningD.ItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemTotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional columns wrap the cast in a Try block. Converting DBNull to String throws
        ''' InvalidCastException, which is rethrown as StrongTypingException naming the column and
        ''' table, with the original exception kept as the inner one. Callers that may meet a null
        ''' should test the column with the row's IsNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.ItemRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark3' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.ItemRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CreateDate is a Date value type, so a DBNull cannot come back as Nothing. The getter
        ''' turns the cast failure into StrongTypingException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp has no Try block, so a DBNull here surfaces as InvalidCastException. Setting other
        ''' properties does not change Stamp.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcStockOpeningD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockOpeningD.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockDescription1 and StockDescription2 follow the same optional pattern, where a DBNull
        ''' read raises StrongTypingException naming the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.StockDescription1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new optional column added to this row class should copy this Try and
        ''' StrongTypingException pattern, so callers keep getting the same exception type for a
        ''' null read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockOpeningD.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'AcStockOpeningD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockOpeningD.StockDescription2Column) = value
            End Set
        End Property
        
    End Class
    
End Class

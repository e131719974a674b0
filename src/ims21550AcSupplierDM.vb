' Gives the supplier data typed access on top of the plain DataSet table and row machinery.
' AcSupplierFileDataTable turns the base table's row-deletion callbacks into events that carry a
' typed row, and it builds the XML schema type used when the table is serialized. AcSupplierRow
' exposes each supplier column as a typed property. Every row property reads and writes through
' the column objects of the owning AcSupplierDataTable, which the row caches once when it is
' built. Getters for columns that may hold DBNull catch the failed cast and rethrow it as a
' StrongTypingException that names the column; the other getters cast without such a guard.
Partial Public Class ims21550AcSupplierDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupplierFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupplierFileRow)
        
        ''' <summary>
        ''' Runs after a row has been deleted. The base handler runs first, so the untyped
        ''' RowDeleted event fires before the typed one. The typed event is raised only when a
        ''' handler is attached, which is checked through the event's backing delegate. The handler
        ''' receives e.Row cast to AcSupplierFileRow, together with the unchanged e.Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupplierFileRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupplierFileRowDeleted(Me, New AcSupplierFileRowChangeEvent(CType(e.Row,AcSupplierFileRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart that runs before the deletion is applied, with the same order of calls and
        ''' the same check for an attached handler. A handler of AcSupplierFileRowDeleting therefore
        ''' sees the row while it still holds its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupplierFileRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupplierFileRowDeleting(Me, New AcSupplierFileRowChangeEvent(CType(e.Row,AcSupplierFileRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses DataRowCollection.Remove, which takes the row out of the table outright.
        ''' DataRow.Delete, by contrast, only marks a row Deleted. After this call no deleted-row
        ''' version remains for a later update to send to the data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupplierFileRow(ByVal row As AcSupplierFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table for XML schema export, and makes sure
        ''' the dataset's full schema is present in xs. The type holds a sequence of two wildcard
        ''' elements and two attributes with fixed values. The dataset schema comes from a fresh
        ''' ims21550AcSupplierDM instance, so the method reads no state from any existing table and
        ''' can be shared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty dataset is created only to read its Namespace and its serializable
            ' schema; none of its data is used.
            Dim ds As ims21550AcSupplierDM = New ims21550AcSupplierDM()
            ' First wildcard: zero up to Decimal.MaxValue elements, the value System.Xml.Schema
            ' uses for unbounded, taken from the XML Schema namespace.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content only where a declaration for it can be
            ' found and lets the rest through unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element, since MaxOccurs is left at its default of 1,
            ' from the diffgram namespace that DataSet uses for its change-tracking XML format.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, the dataset's namespace and the table's class
            ' name, so a reader of the schema can tell which typed table an element maps to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcSupplierFileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the schema of the whole dataset. The branch below
            ' searches xs for a schema with the same target namespace before adding this one, so
            ' that repeated calls with one set do not add copies.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Each stream holds one serialized schema. s1 holds the dataset schema and is
                ' written once. s2 is reused for each candidate found in xs under that namespace.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so bytes from a longer
                        ' earlier candidate cannot remain after the shorter current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first so that candidates can be skipped cheaply.
                        ' For example, a 4,210-byte candidate set against a 4,198-byte dataset
                        ' schema is passed over without a single byte being read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams one byte at a time in step. The scan stops at the
                            ' end of s1 or when a pair of bytes differs. Because both streams have
                            ' the same length here, s2 cannot run out before s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The schema is treated as
                            ' already present in xs, and the type is returned without adding the
                            ' dataset schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every way out: an early return on a match, the
                    ' loop ending without a match, or an exception while a schema is being
                    ' written.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds no schema for the namespace or when no candidate matched. The
            ' dataset schema is added here, so a later call with the same set takes the early
            ' return above.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupplierRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only a DataTable can supply a DataRowBuilder, so rows of this type are created through
        ''' their table and not by callers. The owning table is cast once and kept in
        ''' tableAcSupplier, which every property below uses to look up its column. The cast fails
        ''' if the row belongs to a table of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupplier = CType(Me.Table,AcSupplierDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull guard and casts the stored value straight to String, so a
        ''' DBNull in this column surfaces as the cast's own InvalidCastException. The setter stores
        ''' through the DataRow indexer, which checks the value against the column and raises the
        ''' table's column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierID() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcSupplierIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupplierIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded cast as AcSupplierID. While the row is inside an edit begun with
        ''' BeginEdit, the setter's value is held as the proposed value until EndEdit; otherwise it
        ''' replaces the current value at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcSupplierNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupplierNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored code as it is. No lookup is made here, and the AcCurrencyDesc column
        ''' in the same row is read and written separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded like the other ID columns. Assigning a new term code leaves AcTermDesc
        ''' unchanged, because the two are independent columns of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermID() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcTermIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcTermIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group code, paired with the separate AcSupGroupDesc column. Setting one never touches
        ''' the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGroupID() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcSupGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for the second group code and its description column, AcSupUDGroupDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupUDGroupID() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcSupUDGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupUDGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter: casting DBNull to String throws InvalidCastException, which is caught
        ''' and rethrown as a StrongTypingException naming the column, with the original kept as the
        ''' inner exception. The getter never returns Nothing for an empty column, so callers that
        ''' allow an empty value must test the column for DBNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress1' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingAddress1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as BillingAddress1. Each address line is a separate column, so writing one
        ''' line leaves the others as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress2' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress3' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingAddress4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress4' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingAddress4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone, fax, contact, email, home page and bank fields that follow all use this
        ''' guarded pattern. Each is stored as free text, and this class applies no format check to
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingTel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingTel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTel1' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingTel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingTel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingTel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTel2' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingTel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingFax1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingFax1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingFax1' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingFax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingFax2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingFax2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingFax2' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingFax2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The postal code is held as String, so a value such as 01234 keeps its leading zero,
        ''' which a numeric type would drop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingPostalCode' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingContact1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingContact1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingContact1' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingContact1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingContact2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingContact2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingContact2' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingContact2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingEmail' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingHomePage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingHomePageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingHomePage' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingHomePageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like the other billing fields. The getter returns the text exactly as stored,
        ''' with no parsing into parts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingBankAccountInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BillingBankAccountInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingBankAccountInfo' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BillingBankAccountInfoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is held as String, not Boolean, and has no DBNull guard. Any test of its value
        ''' is a string comparison that the caller makes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded free-text column. A DBNull here raises a StrongTypingException on read; writing
        ''' to it works whatever the column currently holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.NotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The audit fields CreateBy, CreateDate, EditBy and EditDate are plain columns. Nothing in
        ''' this class fills them in when a row is added or changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type and has no Nothing to return for an empty column. A DBNull makes
        ''' the cast throw, and the catch turns that into a StrongTypingException, which is the only
        ''' signal that the column is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as CreateDate. This class does not compare EditDate with CreateDate, so it
        ''' does not enforce any order between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no DBNull guard, so a DBNull here raises the cast's own
        ''' InvalidCastException. The getter and setter only copy the number; nothing in this row
        ''' increments it on change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupplier.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupplier.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The description columns are unguarded String casts, like the IDs they sit beside, and a
        ''' DBNull in any of them fails the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcSupGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupUDGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcSupUDGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcSupUDGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermDesc() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcTermDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcTermDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyDesc() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcCurrencyDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.AcCurrencyDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag stored as String with no DBNull guard. It is read independently of
        ''' GSTRegisterNumber, because this class does not tie the number to the flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGSTRegister() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsGSTRegisterColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsGSTRegisterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded: a missing registration number makes the getter throw rather than return an
        ''' empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRegisterNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.GSTRegisterNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRegisterNumber' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.GSTRegisterNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String flag, kept separate from GSTSelfBilledApprovalNumber in the same way
        ''' IsGSTRegister is kept separate from its number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGSTSelfBilled() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsGSTSelfBilledColumn),String)
            End Get
            Set
                Me(Me.tableAcSupplier.IsGSTSelfBilledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like the others. The message is split across two string literals joined with
        ''' &amp;, which produce one single message at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTSelfBilledApprovalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.GSTSelfBilledApprovalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTSelfBilledApprovalNumber' in table 'AcSupplier' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.GSTSelfBilledApprovalNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last guarded column. As with every setter in this class, the value is assigned directly,
        ''' so the catch only wraps failed reads and never affects writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessRegisterNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupplier.BusinessRegisterNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessRegisterNumber' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupplier.BusinessRegisterNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

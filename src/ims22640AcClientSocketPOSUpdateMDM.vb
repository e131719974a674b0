' Gives typed access to two related DataSet tables: a master table of update records with ids,
' company, document date, active flag, FTP path strings, audit fields, a stamp and a version, and
' a detail table whose rows carry a master id plus per-terminal status text. The detail table
' class turns the base DataTable row events into its own events that carry the typed row, and it
' reports that row class to the base table. Each row class caches its owning table when
' constructed, and every property then reads or writes its cell through that table's column
' objects. GetTypedTableSchema describes the detail table for XML serialization and adds the
' DataSet's schema to a shared schema set unless a comparison finds a matching schema already in
' it.
Option Strict Off
Option Explicit On

Partial Public Class ims22640AcClientSocketPOSUpdateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcClientSocketPOSUpdateDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcClientSocketPOSUpdateDRow)
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it wherever it needs the element
        ''' type of this table's rows, for example when it builds a row array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcClientSocketPOSUpdateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' handlers of the typed event below.
            MyBase.OnRowChanged(e)
            ' The ...Event field is the delegate list Visual Basic keeps behind the event. Testing
            ' it for Nothing skips building the typed argument object when nobody has subscribed,
            ' since RaiseEvent alone would still evaluate its arguments.
            If (Not (Me.AcClientSocketPOSUpdateDRowChangedEvent) Is Nothing) Then
                ' The cast assumes the changed row is an AcClientSocketPOSUpdateDRow. e.Action is
                ' passed through unchanged, so a handler can still tell an add apart from a
                ' change, commit or rollback.
                RaiseEvent AcClientSocketPOSUpdateDRowChanged(Me, New AcClientSocketPOSUpdateDRowChangeEvent(CType(e.Row,AcClientSocketPOSUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the new values are kept. A handler that throws here,
            ' whether on the base event or the typed one, stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcClientSocketPOSUpdateDRowChangingEvent) Is Nothing) Then
                ' The typed handler receives the same row and action as the base one. It sees the
                ' row before the pending change is applied.
                RaiseEvent AcClientSocketPOSUpdateDRowChanging(Me, New AcClientSocketPOSUpdateDRowChangeEvent(CType(e.Row,AcClientSocketPOSUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row's RowState is Deleted. Reading its typed properties in a
            ' handler then throws, because they read the current version. Only the Original
            ' version of the values can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcClientSocketPOSUpdateDRowDeletedEvent) Is Nothing) Then
                ' Subscribers get the deleted row only as a reference. To read its values they
                ' must ask for DataRowVersion.Original through the DataRow indexer.
                RaiseEvent AcClientSocketPOSUpdateDRowDeleted(Me, New AcClientSocketPOSUpdateDRowChangeEvent(CType(e.Row,AcClientSocketPOSUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleting fires while the row still holds its current values, so this is the place
            ' for handlers that need to read them before they become inaccessible.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcClientSocketPOSUpdateDRowDeletingEvent) Is Nothing) Then
                ' Like the changing event, a throw from a handler here stops the deletion.
                RaiseEvent AcClientSocketPOSUpdateDRowDeleting(Me, New AcClientSocketPOSUpdateDRowChangeEvent(CType(e.Row,AcClientSocketPOSUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveAcClientSocketPOSUpdateDRow(ByVal row As AcClientSocketPOSUpdateDRow)
            ' Rows.Remove deletes the row and detaches it at once, so it is not left in the
            ' Deleted state. A data adapter later sees nothing to delete for it. To mark the row
            ' for a database delete, call Delete on the row instead.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds an open-content complex type for this table: any schema elements followed by one
        ''' diffgram element, plus two fixed attributes that name the DataSet namespace and the
        ''' table class. As a side effect it makes sure xs holds the DataSet's own schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema. No rows are ever placed in it.
            Dim ds As ims22640AcClientSocketPOSUpdateMDM = New ims22640AcClientSocketPOSUpdateMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace. This
            ' is where an inline schema may precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a wildcard element only when a schema for it is known, and
            ' lets it through otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace, the format
            ' that carries the row data together with its change state. MaxOccurs stays at its
            ' default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to ds.Namespace ties the described type to this DataSet's
            ' namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed table type name lets a reader of the schema tell which table class the
            ' content belongs to.
            attribute2.FixedValue = "AcClientSocketPOSUpdateDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the schema the rest of the method either finds already present in xs or adds
            ' to it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already has schemas under the same target
            ' namespace. Otherwise control falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and then compared against each
                    ' candidate schema written into s2.
                    dsSchema.Write(s1)
                    ' Candidates are limited to the schemas in xs that share this target
                    ' namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for every candidate, so leftover bytes from a longer
                        ' earlier candidate cannot affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The cheap length test comes first. Only candidates whose serialized
                        ' length equals that of s1 go on to the byte loop.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were just written and sit at their ends, so both are
                            ' rewound before the bytes are read back.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream. The loop stops when s1
                            ' reaches its end or when a pair of bytes read differs. For example,
                            ' with two 3-byte streams that agree everywhere, three passes leave
                            ' s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. If the first pair
                            ' already differs, s1.Position is 1 against a length of 3, so the next
                            ' candidate is tried.
                            If (s1.Position = s1.Length) Then
                                ' On a match the method returns without touching xs, so the
                                ' DataSet schema is not added a second time.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit: the early
                    ' return, a normal end of the loop, or an exception thrown while a schema is
                    ' written.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs shares the target namespace or when no candidate
            ' matched. The DataSet schema is then added, and the same type is returned as on the
            ' match path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcClientSocketPOSUpdateMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor, so each property reaches its typed column object without
        ''' casting Me.Table again.
        ''' </summary>
        Private tableAcClientSocketPOSUpdateM As AcClientSocketPOSUpdateMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New has attached the row to its table by this point. The cast assumes that
            ' table is an AcClientSocketPOSUpdateMDataTable.
            Me.tableAcClientSocketPOSUpdateM = CType(Me.Table,AcClientSocketPOSUpdateMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcClientSocketPOSUpdateMID() As String
            Get
                ' This getter has no DBNull handling. If the cell holds DBNull, the conversion to
                ' String throws an InvalidCastException with no column name, unlike the getters
                ' that are wrapped in Try.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.AcClientSocketPOSUpdateMIDColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer fires the column and row changing events,
                ' applies the column's constraints, and marks an Unchanged row as Modified.
                Me(Me.tableAcClientSocketPOSUpdateM.AcClientSocketPOSUpdateMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcClientSocketPOSUpdateMDesc() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.AcClientSocketPOSUpdateMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.AcClientSocketPOSUpdateMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                ' DocumentDate is converted straight to Date. A DBNull cell makes this getter
                ' throw, and there is no IsDocumentDateNull helper to check with first.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsActive() As String
            Get
                ' IsActive is kept as text, not Boolean, so the meaning of each stored value is up
                ' to the code that reads and writes it.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPPathTouchPOS() As String
            Get
                ' The FTP path properties from here to FTPPathClientSocketX64 all read their cell
                ' as String with no null check. Each is stored and changed independently of the
                ' others.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.FTPPathTouchPOSColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.FTPPathTouchPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPPathTouchFNB() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.FTPPathTouchFNBColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.FTPPathTouchFNBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPPathClientSocket() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.FTPPathClientSocketColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.FTPPathClientSocketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FTPPathClientSocketX64() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.FTPPathClientSocketX64Column),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.FTPPathClientSocketX64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' The getters wrapped in Try, from here to EditDate, belong to the columns that
                ' have IsXNull and SetXNull helpers below. They expect DBNull as a normal stored
                ' value.
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException caused by DBNull is rethrown as a
                    ' StrongTypingException that names the column and table. The original
                    ' exception is kept as the inner exception, so callers should test
                    ' IsCreateByNull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcClientSocketPOSUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' A DBNull CreateDate cannot be converted to Date. The Catch below turns that
                    ' failure into a StrongTypingException.
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcClientSocketPOSUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date setter cannot express a missing value. Clearing the cell goes through
                ' SetCreateDateNull instead.
                Me(Me.tableAcClientSocketPOSUpdateM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcClientSocketPOSUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' As with CreateDate, check IsEditDateNull first, or catch
                    ' StrongTypingException, before reading an EditDate that may be empty.
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcClientSocketPOSUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is read as Integer with no null handling, so a DBNull cell throws the raw
                ' cast exception.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property POSVersion() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateM.POSVersionColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.POSVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property UpdateSource() As String
            Get
                Try 
                    ' UpdateSource is the only nullable column after the audit fields, and it is
                    ' wrapped the same way with its own IsNull and SetNull pair.
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateM.UpdateSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateSource' in table 'AcClientSocketPOSUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateM.UpdateSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' DataRow.IsNull reads the cell's current version. Use it to guard the CreateBy
            ' getter, which otherwise throws on DBNull.
            Return Me.IsNull(Me.tableAcClientSocketPOSUpdateM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' The typed setter only takes a String, so Convert.DBNull is written directly through
            ' the indexer to mark the cell empty. This raises the same change events as any other
            ' write.
            Me(Me.tableAcClientSocketPOSUpdateM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Returns True when CreateDate holds DBNull. It is the guard to use before reading the
            ' Date property.
            Return Me.IsNull(Me.tableAcClientSocketPOSUpdateM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' This is the only typed way to clear CreateDate, because a Date value can never be
            ' DBNull.
            Me(Me.tableAcClientSocketPOSUpdateM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' The guard for EditBy works the same way as the one for CreateBy.
            Return Me.IsNull(Me.tableAcClientSocketPOSUpdateM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Writes DBNull into EditBy, after which IsEditByNull returns True.
            Me(Me.tableAcClientSocketPOSUpdateM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' The guard for EditDate works the same way as the one for CreateDate.
            Return Me.IsNull(Me.tableAcClientSocketPOSUpdateM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate. Reading the EditDate property afterwards throws
            ' StrongTypingException until a Date is assigned again.
            Me(Me.tableAcClientSocketPOSUpdateM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsUpdateSourceNull() As Boolean
            ' Returns True when UpdateSource holds DBNull. It guards the UpdateSource getter.
            Return Me.IsNull(Me.tableAcClientSocketPOSUpdateM.UpdateSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetUpdateSourceNull()
            ' Writes DBNull into UpdateSource, so IsUpdateSourceNull returns True.
            Me(Me.tableAcClientSocketPOSUpdateM.UpdateSourceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcClientSocketPOSUpdateDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast caches the owning detail table for all property access. It assumes the row
            ' was built by an AcClientSocketPOSUpdateDDataTable.
            Me.tableAcClientSocketPOSUpdateD = CType(Me.Table,AcClientSocketPOSUpdateDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcClientSocketPOSUpdateDID() As String
            Get
                ' The detail row's own id is read as String. A DBNull cell throws the raw cast
                ' exception.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.AcClientSocketPOSUpdateDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.AcClientSocketPOSUpdateDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcClientSocketPOSUpdateMID() As String
            Get
                ' The detail row carries the master row's id only as a text value. Nothing in this
                ' class looks up the master row from it.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.AcClientSocketPOSUpdateMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.AcClientSocketPOSUpdateMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                ' ItemNo is read as Integer with no null handling.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' ItemDisplaySeq is a Decimal, so fractional sequence values can be stored, for
                ' example 1.5 to sit between 1 and 2.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                ' The client socket, company, location and terminal ids, from here to TerminalID,
                ' are all plain strings read without null checks.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TerminalID() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.TerminalIDColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.TerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProcessStage() As String
            Get
                Try 
                    ' ProcessStage may hold DBNull. The Try converts the resulting
                    ' InvalidCastException into a StrongTypingException that names the column.
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProcessStageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessStage' in table 'AcClientSocketPOSUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProcessStageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProcessLog() As String
            Get
                Try 
                    ' ProcessLog is handled like ProcessStage. A DBNull cell surfaces as a
                    ' StrongTypingException here.
                    Return CType(Me(Me.tableAcClientSocketPOSUpdateD.ProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessLog' in table 'AcClientSocketPOSUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.ProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsRequestUpdate() As String
            Get
                ' The three flags from here on are stored as String, not Boolean, and their
                ' getters have no DBNull handling. Each flag is set independently, and nothing in
                ' this class enforces any order between them.
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsRequestUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsRequestUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsUpdateProcessInitiated() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsUpdateProcessInitiatedColumn),String)
            End Get
            Set
                Me(Me.tableAcClientSocketPOSUpdateD.IsUpdateProcessInitiatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IsReadyForUploadProductInfoBefore() As String
            Get
                Return CType(Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForUploadProductInfoBeforeColumn),String)
            End Get
            Set
                ' Like the other setters, this marks the row Modified and raises the detail
                ' table's typed RowChanging and RowChanged events through the overrides above.
                Me(Me.tableAcClientSocketPOSUpdateD.IsReadyForUploadProductInfoBeforeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

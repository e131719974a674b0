' Extends a typed DataSet for promotion mix-and-match plan data with one typed table and two
' strongly typed row classes. A row is created when the table's NewRow calls NewRowFromBuilder,
' which builds the typed row; the row's constructor caches its owning table, cast to the typed
' table class, and every property then reads or writes through that table's column objects. The
' table's event overrides cast each changed row back to the typed row and re-raise it as a typed
' event, but only when a handler is attached. Getters on nullable columns turn the
' InvalidCastException from a DBNull value into a StrongTypingException, and matching
' IsXNull/SetXNull methods test and set DBNull. Option Strict Off lets the row setters and the
' CType casts rely on implicit conversions.
Option Strict Off
Option Explicit On

Partial Public Class ims20710AcPromotionMixMatchPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMixMatchPlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionMixMatchPlanRow)
        
        ''' <summary>
        ''' Calls the base NewRow, which builds the row through NewRowFromBuilder below, so the
        ''' CType cast always succeeds. The returned row is detached and is not in Rows until it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionMixMatchPlanRow() As AcPromotionMixMatchPlanRow
            Return CType(Me.NewRow,AcPromotionMixMatchPlanRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, whether through NewRow, loading
        ''' or merging. Because of this, every row in the table is an AcPromotionMixMatchPlanRow,
        ''' which is what lets the casts in the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPromotionMixMatchPlanRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class it holds, so arrays of rows it builds are typed
        ''' to AcPromotionMixMatchPlanRow instead of plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPromotionMixMatchPlanRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so the DataTable's ordinary RowChanged handlers fire before
        ''' the typed event does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The Event suffix names the hidden delegate field that VB creates for the event. When
            ' it is Nothing, nobody is listening, and the wrapper argument object is never
            ' allocated.
            If (Not (Me.AcPromotionMixMatchPlanRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanRowChanged(Me, New AcPromotionMixMatchPlanRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed. The base handlers fire first and then the typed
        ''' handlers do, and an exception thrown by any handler propagates to the code that made the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionMixMatchPlanRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanRowChanging(Me, New AcPromotionMixMatchPlanRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is in the Deleted state, so a handler that reads the
        ''' row's current values through the typed properties gets a
        ''' DeletedRowInaccessibleException. Only the original version of the values can still be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionMixMatchPlanRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanRowDeleted(Me, New AcPromotionMixMatchPlanRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked deleted, so handlers can still read the current values
        ''' through the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPromotionMixMatchPlanRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPromotionMixMatchPlanRowDeleting(Me, New AcPromotionMixMatchPlanRowChangeEvent(CType(e.Row,AcPromotionMixMatchPlanRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the table entirely, so nothing is left to send as a
        ''' delete on a later update. Row.Delete is different: it keeps the row in the Deleted state
        ''' until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPromotionMixMatchPlanRow(ByVal row As AcPromotionMixMatchPlanRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table for serialisation and adds the
        ''' whole DataSet's schema to xs. If xs already holds a byte-identical schema for the same
        ''' target namespace, the schema is not added again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh, empty DataSet is created only so its Namespace and serialisable schema can
            ' be read, and the data in any other instance plays no part in the result.
            Dim ds As ims20710AcPromotionMixMatchPlanDM = New ims20710AcPromotionMixMatchPlanDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' processed laxly. Decimal.MaxValue is how an unbounded maxOccurs is expressed here.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one element from the diffgram namespace
            ' (MinOccurs 1). MaxOccurs is left at its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the DataSet namespace and the table type name, so
            ' that schema consumers can map the type back to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPromotionMixMatchPlanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schema of the whole DataSet, and not just this table. It is both what gets compared
            ' below and what gets added to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison is only done when xs already has schemas under the same target
            ' namespace. Otherwise the code goes straight to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialised once into s1, and each candidate schema is then
                    ' serialised into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before every candidate so that bytes from a longer,
                        ' earlier candidate cannot linger and distort the length test or the byte
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The cheap length check filters out most candidates. For example, if s1
                        ' holds 1200 bytes and a candidate writes 1180, the bytes are never
                        ' compared; only when both lengths are equal are the two streams rewound
                        ' to position 0 and read together.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has an empty body because all its work happens in the
                            ' condition. Each pass reads one byte from each stream, and the loop
                            ' stops once s1's position reaches its length or a pair of bytes
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the method returns
                            ' early without adding dsSchema. This keeps xs from holding the same
                            ' schema twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when xs had no schemas for the namespace or when no candidate
            ' counted as equal; in either case the DataSet schema is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionMixMatchPlanLocationAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned. Every property and null helper below
        ''' looks up its column through this field, so it must be assigned before any of them is
        ''' used.
        ''' </summary>
        Private tableAcPromotionMixMatchPlanLocationAs As AcPromotionMixMatchPlanLocationAsDataTable
        
        ''' <summary>
        ''' This constructor is Friend and needs a DataRowBuilder, so in practice rows come from the
        ''' owning table rather than from callers. MyBase.New must run first because it binds the
        ''' row to its table, and the cast on the next line reads Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPromotionMixMatchPlanLocationAs = CType(Me.Table,AcPromotionMixMatchPlanLocationAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanLocationAsID() As String
            Get
                ' This getter has no Try, so a DBNull value in the column surfaces as a plain
                ' InvalidCastException, not as a StrongTypingException.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcPromotionMixMatchPlanLocationAsIDColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer checks the value against the column's type
                ' and constraints. When the row is attached to a table, it also raises that
                ' table's column and row change events.
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcPromotionMixMatchPlanLocationAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanID() As String
            Get
                ' Same unguarded pattern as the ID above. This is a separate column from the
                ' location row ID and is read the same way.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcPromotionMixMatchPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcPromotionMixMatchPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' Unguarded String read. It throws InvalidCastException if the column holds
                ' DBNull.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                ' Unguarded String read of the location column.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPlanActive() As String
            Get
                ' Held as a String rather than a Boolean, so callers compare it as text. No
                ' conversion is done here.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.IsPlanActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.IsPlanActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' Nullable-column pattern: DBNull cannot be cast to String, and the resulting
                ' InvalidCastException is rethrown as a StrongTypingException that names the
                ' column and keeps the original exception as its inner exception. Callers should
                ' test IsCreateByNull first.
                Try 
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionMixMatchPlanLocationAs' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Same guard for a Date column. A DBNull value raises a StrongTypingException,
                    ' not a default date.
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionMixMatchPlanLocationAs' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Same guard as CreateBy. Check IsEditByNull before reading if the column may
                    ' be empty.
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionMixMatchPlanLocationAs' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Same guard as CreateDate. Check IsEditDateNull before reading.
                    Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionMixMatchPlanLocationAs' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Integer column with no guard, so DBNull gives an InvalidCastException from the
                ' cast itself.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                ' Unguarded String read of the description column.
                Return CType(Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionMixMatchPlanLocationAs.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' DataRow.IsNull reports whether the column's current value is DBNull. This is the
            ' check to make before calling the CreateBy getter, which would otherwise throw.
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanLocationAs.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull is the same object as DBNull.Value. Assigning it here goes through
            ' the same indexer path as the setters, so the same validation and change events
            ' apply.
            Me(Me.tableAcPromotionMixMatchPlanLocationAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Lets callers avoid the StrongTypingException from the CreateDate getter.
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanLocationAs.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate to DBNull. Assigning Nothing through the Date setter would not do
            ' that, because Nothing converts to a default Date value, not to DBNull.
            Me(Me.tableAcPromotionMixMatchPlanLocationAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Check this before reading EditBy.
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanLocationAs.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Clears EditBy to DBNull through the same indexer path.
            Me(Me.tableAcPromotionMixMatchPlanLocationAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Check this before reading EditDate.
            Return Me.IsNull(Me.tableAcPromotionMixMatchPlanLocationAs.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate to DBNull. As with CreateDate, this is the only way shown here to
            ' store a null date.
            Me(Me.tableAcPromotionMixMatchPlanLocationAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_AcPromotionMixMatchPlanSchStockExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' As in the other row class, the base constructor binds the row to its table first,
            ' and the cached typed table is then taken from Me.Table.
            MyBase.New(rb)
            Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx = CType(Me.Table,Acvw_AcPromotionMixMatchPlanSchStockExDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchStockID() As String
            Get
                ' Unguarded String read. It throws InvalidCastException on DBNull.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMBatchID() As String
            Get
                ' Unguarded String read of the batch ID column.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' Unguarded String read. The company column is read the same way as in the
                ' location row class.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                ' Barcode is held as a String, so leading zeros and other formatting stay as
                ' stored.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.StockBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' Guarded like the other audit columns: a DBNull value becomes a
                    ' StrongTypingException that names this table.
                    Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'Acvw_AcPromotionMixMatchPlanSchStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Guarded Date read. A DBNull value raises a StrongTypingException.
                    Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_AcPromotionMixMatchPlanSchStockEx'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Guarded String read. A DBNull value raises a StrongTypingException.
                    Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_AcPromotionMixMatchPlanSchStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Guarded Date read. A DBNull value raises a StrongTypingException.
                    Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_AcPromotionMixMatchPlanSchStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Integer with no guard, so a DBNull value fails in the cast with an
                ' InvalidCastException.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMBatchRefNo() As String
            Get
                ' Unguarded String read of the batch reference column.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMixMatchPlanSchPromoMBatchDesc() As String
            Get
                ' Unguarded String read of the batch description column.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.AcPromotionMixMatchPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixMatchQty() As Integer
            Get
                ' Integer quantity with no null guard. With Option Strict Off, the setter accepts
                ' any value convertible to the column type, and the indexer enforces the column's
                ' own type.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.MixMatchQtyColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.MixMatchQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixMatchDiscountType() As String
            Get
                ' The discount type is a String, and the row applies no fixed set of values to it.
                ' Whatever the column accepts is stored as given.
                Return CType(Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.MixMatchDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMixMatchPlanSchStockEx.MixMatchDiscountTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

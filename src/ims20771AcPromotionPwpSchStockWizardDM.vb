' Defines typed DataSet members that expose rows of several tables as strongly typed objects and
' publish one table's schema for XML serialization. Each row class keeps a reference to its owning
' typed table, captured once in its constructor. Every property reads or writes the cell addressed
' by one of that table's column objects, converting the stored Object to the declared .NET type.
' Nullable columns pair a throwing getter with IsXNull and SetXNull methods, so callers must test
' for DBNull before reading. GetTypedTableSchema builds a schema type for the table and adds the
' containing DataSet's schema to the caller's schema set only when no byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Partial Public Class ims20771AcPromotionPwpSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionPwpPlanSchMemGrpDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionPwpPlanSchMemGrpRow)
        
        ''' <summary>
        ''' Returns a complex type for this table, built from two wildcard particles and two fixed
        ''' attributes. As a side effect it makes sure the full DataSet schema is present in xs. The
        ''' type is built before xs is inspected, so the same object is returned on both paths: when
        ''' a byte-identical schema is found, and after the schema has been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' The sequence orders the two wildcards: content from the XML Schema namespace first,
            ' then diffgram content.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema; it holds no rows and is not returned.
            Dim ds As ims20771AcPromotionPwpSchStockWizardDM = New ims20771AcPromotionPwpSchStockWizardDM()
            ' The first wildcard admits elements from the XML Schema namespace. Lax processing
            ' validates them only when a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue allows anywhere from zero to an
            ' effectively unbounded number of occurrences.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes diffgram content. With MinOccurs 1 and MaxOccurs left at
            ' its default of 1, it must appear exactly once.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the DataSet's Namespace, which ties this type to
            ' the schema compared and registered below.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName carries the typed table's class name as a fixed value.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPromotionPwpPlanSchMemGrpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is the schema of the whole DataSet, not just this table; it is what gets
            ' compared against xs and, if needed, added to it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for the same target
            ' namespace; otherwise control falls through and dsSchema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized bytes of dsSchema. s2 is reused as a scratch buffer for
                ' each candidate schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once before the loop, because its bytes are the fixed
                    ' reference that every candidate is compared against.
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so each one is checked in
                    ' turn until an identical one is found or the list is exhausted.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 must be truncated before each write. Otherwise bytes left over from a
                        ' longer earlier candidate would remain and spoil both the length check
                        ' and the byte comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule out a match without reading any bytes. For
                        ' example, 1200 bytes against 1180 skips straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left their positions at the
                            ' end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. Each test of the condition reads
                            ' one byte from each stream, and the loop stops either at the end of
                            ' s1 or just after the first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. For two 1200-byte
                            ' streams that differ at index 37, the loop stops with Position 38, so
                            ' there is no match. If all bytes agree, Position reaches 1200 and the
                            ' method returns without adding a duplicate schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers whether the method returns from inside
                    ' the loop or runs the loop to completion.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when xs had no schema for the namespace, or none of those
            ' present was byte-identical. After the add, a later call with the same xs finds the
            ' identical schema and returns early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionPwpPlanSchExcludeCalcRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table, cast to its typed class. It is cached so each property can reach
        ''' its column objects without recasting Me.Table.
        ''' </summary>
        Private tableAcPromotionPwpPlanSchExcludeCalc As AcPromotionPwpPlanSchExcludeCalcDataTable
        
        ''' <summary>
        ''' Being Friend, this constructor cannot be called from outside the assembly. The
        ''' DataRowBuilder carries the table the row belongs to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to have been built for an
            ' AcPromotionPwpPlanSchExcludeCalcDataTable; any other table type makes CType throw
            ' here.
            Me.tableAcPromotionPwpPlanSchExcludeCalc = CType(Me.Table,AcPromotionPwpPlanSchExcludeCalcDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull guard. Reading it while the cell holds DBNull lets the
        ''' InvalidCastException from CType escape unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchExcludeCalcID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcPromotionPwpPlanSchExcludeCalcIDColumn),String)
            End Get
            Set
                ' The setter writes through the DataRow indexer, which handles conversion to the
                ' column's declared type.
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcPromotionPwpPlanSchExcludeCalcIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcPromotionPwpPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcPromotionPwpPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcPromotionPwpPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcPromotionPwpPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcStockGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CreateBy, CreateDate, EditBy and EditDate are the nullable columns of this row. Their
        ''' getters turn a failed cast into StrongTypingException, and each has an IsXNull/SetXNull
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' A DBNull cell cannot be converted to String, so the InvalidCastException raised
                ' by CType is how a null column is detected.
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as the inner exception. Callers avoid this
                    ' path by testing IsCreateByNull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionPwpPlanSchExcludeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so the return value cannot represent a null cell. The getter
        ''' throws instead of returning a default such as Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionPwpPlanSchExcludeCalc' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Assigning a Date always stores a value; putting the column back to null goes
                ' through SetCreateDateNull.
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionPwpPlanSchExcludeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionPwpPlanSchExcludeCalc' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp has no null guard and no IsStampNull method, so code reading it assumes the cell
        ''' always holds an integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockGroupDesc is read with the same unguarded cast as the ID columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcStockGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.AcStockGroupDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the cell with DataRow.IsNull against the cached column object, without attempting
        ''' the cast the getter would perform.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores Convert.DBNull, the value DataRow.IsNull reports as null. After this, the
            ' CreateBy getter throws until a string is assigned again.
            Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionPwpPlanSchExcludeCalc.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPromotionPwpPlanSchPromoDayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor and used by every
        ''' accessor below.
        ''' </summary>
        Private tableAcPromotionPwpPlanSchPromoDay As AcPromotionPwpPlanSchPromoDayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts to AcPromotionPwpPlanSchPromoDayDataTable, so the row can only belong to a
            ' table of that type.
            Me.tableAcPromotionPwpPlanSchPromoDay = CType(Me.Table,AcPromotionPwpPlanSchPromoDayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoDayID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.AcPromotionPwpPlanSchPromoDayIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.AcPromotionPwpPlanSchPromoDayIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.AcPromotionPwpPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.AcPromotionPwpPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a string with the same column name as the key property of
        ''' AcPromotionPwpPlanSchPromoMRow. No relation or lookup between the two is enforced in
        ''' this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.AcPromotionPwpPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.AcPromotionPwpPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsPromoDay is a String column, not a Boolean, so callers compare its text; the getter
        ''' does no parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPromoDay() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.IsPromoDayColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.IsPromoDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoDayCode() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.PromoDayCodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.PromoDayCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PromoStartTime and PromoEndTime are Date cells with no null guard. Nothing in these
        ''' accessors checks that the start comes before the end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoStartTime() As Date
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.PromoStartTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.PromoStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoEndTime() As Date
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.PromoEndTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.PromoEndTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in AcPromotionPwpPlanSchExcludeCalcRow, CreateBy, CreateDate, EditBy and EditDate are
        ''' the only columns here with a StrongTypingException getter and IsXNull/SetXNull methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPromotionPwpPlanSchPromoDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPromotionPwpPlanSchPromoDay' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPromotionPwpPlanSchPromoDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPromotionPwpPlanSchPromoDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is read without a guard, so a DBNull cell surfaces as an InvalidCastException from
        ''' CType rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoDay.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoDay.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before reading CreateBy; it is the way to avoid the exception for a null cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchPromoDay.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPromotionPwpPlanSchPromoDay.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchPromoDay.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clearing CreateDate leaves CreateBy untouched; each column keeps its own null state.
            Me(Me.tableAcPromotionPwpPlanSchPromoDay.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchPromoDay.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPromotionPwpPlanSchPromoDay.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPromotionPwpPlanSchPromoDay.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionPwpPlanSchPromoDay.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPromotionPwpPlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Built through a DataRowBuilder like the other row classes. It stores the owning table in
        ''' tableAcPromotionPwpPlanSchPromoM for use by every accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPromotionPwpPlanSchPromoM = CType(Me.Table,AcPromotionPwpPlanSchPromoMDataTable)
        End Sub
        
        ''' <summary>
        ''' Every column exposed by this class is read without a null guard and has no IsXNull
        ''' method, so each getter throws InvalidCastException on a DBNull cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.AcPromotionPwpPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.AcPromotionPwpPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.AcPromotionPwpPlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.AcPromotionPwpPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanID() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.AcPromotionPwpPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.AcPromotionPwpPlanIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SchPromoStartDate and SchPromoEndDate are independent Date cells; these accessors do not
        ''' check any ordering between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores whatever string it is given; nothing here ties the value to
        ''' SchPromoDiscountValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountType() As String
            Get
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountValue() As Decimal
            Get
                ' The value is read as a Decimal. The setter accepts any Decimal, including zero
                ' or negative values, because this accessor enforces no range.
                Return CType(Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPromotionPwpPlanSchPromoM.SchPromoDiscountValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

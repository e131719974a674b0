' Holds an in-memory, strongly typed data set with one table of ten columns keyed by a string
' record ID, together with that table's typed table, typed row and row-event argument classes. The
' set creates the table in InitClass and caches it in a field that InitVars re-reads from Tables
' by name. InitVars has to run again whenever the table instance is replaced: by cloning, binary
' or XML deserialization, ReadXmlSerializable, or removal from Tables. The table builds its
' columns in a fixed order, which is also the value order of its positional add method, and makes
' the record ID its primary key for lookups. Typed rows read and write values through the table's
' cached column fields, and the table re-raises the base row events as typed events that carry
' those rows.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21620AcBillPaymentTemplateAsDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21620AcBillPaymentTemplateAsDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table, read by the AcBillPaymentTemplateAs property.
    ''' InitVars refreshes it from Tables by name, so it becomes Nothing after the table is removed,
    ''' or when deserialized or XML-read data contains no table of that name.
    ''' </summary>
    Private tableAcBillPaymentTemplateAs As AcBillPaymentTemplateAsDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. Its default, IncludeSchema, makes
    ''' serialized output carry the schema text, which the deserializing constructor and
    ''' ReadXmlSerializable use to rebuild the typed table before loading data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the set settings and the new table are
        ' applied as one initialization.
        Me.BeginInit
        Me.InitClass
        ' Handlers are attached only after InitClass has added the table. SchemaChanged acts on
        ' removals only, so a later Tables.Remove or Reset clears the cached field instead of
        ' leaving it pointing at a detached table.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base constructor not to build the schema itself; the branches below
        ' either bind to tables the base restored or rebuild the schema from the serialized text.
        MyBase.New(info, context, false)
        ' Binary payload: the base has already restored the tables, so only the set's table field
        ' is rebound. False skips re-reading the table's column fields here, and handlers are
        ' attached before returning.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML payload: the schema arrives as a string stored under the key "XmlSchema" and is
        ' parsed through a string reader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With the schema included, it is first loaded into a scratch plain DataSet so the typed
        ' table can be put in place before any columns or data arrive.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added to this set before Merge, so Merge fills this typed
            ' instance instead of adding a plain DataTable. The wrapping constructor copies only
            ' names and settings; Merge with MissingSchemaAction.Add then supplies the columns. If
            ' the schema has no table of that name, nothing is added and the field ends up
            ' Nothing.
            If (Not (ds.Tables("AcBillPaymentTemplateAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcBillPaymentTemplateAsDataTable(ds.Tables("AcBillPaymentTemplateAs")))
            End If
            ' Set-level settings are copied from the scratch set so the rebuilt set matches the
            ' serialized one before Merge runs.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars after Merge binds the set's field and the table's column fields to the
            ' columns Merge has just created; without it the typed column properties and row
            ' accessors would use Nothing columns.
            Me.InitVars
        Else
            ' Without an included schema, the schema text is read straight into this set and the
            ' typed table fields are not rebound here.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because it fills the tables already
        ' defined.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made while rebuilding do not pass
        ' through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcBillPaymentTemplateAs() As AcBillPaymentTemplateAsDataTable
        Get
            ' Returns the cached field, so callers get Nothing when the set holds no table of that
            ' name.
            Return Me.tableAcBillPaymentTemplateAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Clone copies this value to the clone explicitly, since it lives in this class's own
            ' field.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization; it returns the
            ' base collection unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base relation collection, hidden from designer serialization.
            ' This set defines no relations of its own.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the set's schema through the same InitClass used by the public constructor,
        ' bracketed by BeginInit and EndInit.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this type. InitVars then rebinds
        ' the clone's field and column fields to the tables the clone actually holds, rather than
        ' to this set's table.
        Dim cln As ims21620AcBillPaymentTemplateAsDM = CType(MyBase.Clone,ims21620AcBillPaymentTemplateAsDM)
        cln.InitVars
        ' Copied by hand because the mode is kept in this class's private field.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' False keeps the Tables collection out of designer serialization; the table is recreated
        ' by InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' False keeps the Relations collection out of designer serialization as well.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' When the incoming XML includes the schema, the set is emptied and rebuilt from it;
        ' otherwise the existing schema is kept and the XML is read into it.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the current table. That removal reaches SchemaChanged, which sets the
            ' field to Nothing until InitVars runs at the end.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Schema and data are read into a scratch set first, so the typed table can be added
            ' here before Merge copies columns and rows into it.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcBillPaymentTemplateAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcBillPaymentTemplateAsDataTable(ds.Tables("AcBillPaymentTemplateAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the set's field and the table's column fields to the columns Merge created.
            Me.InitVars
        Else
            ' The existing typed table receives the data; InitVars still runs in case reading
            ' changed the table's columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and then parsed back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to position 0 makes the reader start at the first byte; left at the end,
        ' XmlSchema.Read would find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form refreshes both the set's table field and the table's column
        ' fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looked up by name and cast to the typed class. The lookup gives Nothing if the table is
        ' missing; a plain DataTable stored under that name would make the cast throw
        ' InvalidCastException.
        Me.tableAcBillPaymentTemplateAs = CType(MyBase.Tables("AcBillPaymentTemplateAs"),AcBillPaymentTemplateAsDataTable)
        ' False is used after binary deserialization, where only the table reference needs
        ' rebinding.
        If (initTable = true) Then
            If (Not (Me.tableAcBillPaymentTemplateAs) Is Nothing) Then
                Me.tableAcBillPaymentTemplateAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The set name is also the root element name that WriteXml writes.
        Me.DataSetName = "ims21620AcBillPaymentTemplateAsDM"
        Me.Prefix = ""
        ' Enforced constraints keep the record ID's unique, primary-key constraint checked as rows
        ' are added or edited in this set.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created and added here so that Tables and the cached field refer to the
        ' same instance from the start.
        Me.tableAcBillPaymentTemplateAs = New AcBillPaymentTemplateAsDataTable()
        MyBase.Tables.Add(Me.tableAcBillPaymentTemplateAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcBillPaymentTemplateAs() As Boolean
        ' Keeps the typed table property out of designer serialization, matching
        ' ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. Re-reading Tables afterwards sets the field to Nothing
        ' instead of keeping a detached table. Additions are bound by the explicit InitVars calls
        ' in the constructors, Clone and ReadXmlSerializable.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the full schema text.
        Dim ds As ims21620AcBillPaymentTemplateAsDM = New ims21620AcBillPaymentTemplateAsDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is an open sequence holding one wildcard for the set's namespace. The
        ' actual element definitions travel in the set's schema, which is added to xs below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Duplicate guard: the set's schema is added to xs unless a schema already held for the
        ' same target namespace serializes to exactly the same bytes.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 receives this set's schema bytes once; s2 is emptied with SetLength(0) and
                ' rewritten for each candidate schema.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different length cannot match, so the byte comparison is skipped
                    ' for them.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Compares byte by byte and stops at the first difference. For two
                        ' 500-byte schemas that differ at index 199, both reads advance to
                        ' position 200, the loop stops there, and since 200 is not 500 the next
                        ' candidate is tried. ReadByte cannot run past the end here, because both
                        ' streams have the same length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end means every byte matched, so the schema is already in
                        ' xs and the type is returned without adding it again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when xs holds nothing for that
        ' namespace. A different schema for the same namespace stays in xs, and this one is added
        ' next to it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events; handlers receive the typed row and the action
    ''' from the base event arguments.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcBillPaymentTemplateAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcBillPaymentTemplateAsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcBillPaymentTemplateAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcBillPaymentTemplateAsRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass on construction and re-read by InitVars. The public
        ''' column properties and the row accessors depend on them, so they must be rebound whenever
        ''' the column objects are replaced.
        ''' </summary>
        Private columnAcBillPaymentTemplateAsID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcBillPaymentTemplateMID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcBillPaymentTemplateMDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set first. It is the key the set's InitVars, the XML readers and Merge
            ' use to find this table.
            Me.TableName = "AcBillPaymentTemplateAs"
            Me.BeginInit
            ' Columns and the primary-key constraint are built inside BeginInit and EndInit.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Builds an empty typed shell that carries an existing table's settings; its columns
            ' and rows are not copied. Callers merge them in afterwards. The source must belong to
            ' a DataSet, because table.DataSet is read without a check.
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the source table differs from its set, so values it
            ' inherits keep following whichever set this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialized data. InitVars then binds the
            ' column fields to them; InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentTemplateAsIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the field set by InitClass or InitVars, for use in
                ' expressions, bindings and the typed row accessors.
                Return Me.columnAcBillPaymentTemplateAsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentTemplateMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentTemplateMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentTemplateMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentTemplateMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcBillPaymentTemplateAsRow
            Get
                ' Casts to the typed row; an index outside 0 to Count - 1 makes Rows throw.
                Return CType(Me.Rows(index),AcBillPaymentTemplateAsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events are raised from the OnRow overrides below, after the matching base
        ''' events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBillPaymentTemplateAsRowChanging As AcBillPaymentTemplateAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBillPaymentTemplateAsRowChanged As AcBillPaymentTemplateAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBillPaymentTemplateAsRowDeleting As AcBillPaymentTemplateAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBillPaymentTemplateAsRowDeleted As AcBillPaymentTemplateAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcBillPaymentTemplateAsRow(ByVal row As AcBillPaymentTemplateAsRow)
            ' The row should come from NewAcBillPaymentTemplateAsRow on this table and must not
            ' already be in a table. Rows.Add applies the key and non-null checks.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcBillPaymentTemplateAsRow(ByVal AcBillPaymentTemplateAsID As String, ByVal AcCompanyID As String, ByVal AcBillPaymentTemplateMID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcBillPaymentTemplateMDesc As String, ByVal AcCompanyName As String) As AcBillPaymentTemplateAsRow
            ' NewRow returns the typed row class because NewRowFromBuilder is overridden.
            Dim rowAcBillPaymentTemplateAsRow As AcBillPaymentTemplateAsRow = CType(Me.NewRow,AcBillPaymentTemplateAsRow)
            ' Values are positional. Index 0 goes to the first column added in InitClass, and so
            ' on, so this order must match InitClass; for example Stamp, the eighth argument,
            ' lands at index 7, the Stamp column. Because the two Date parameters are value types,
            ' this overload cannot store DBNull in them; clear them afterwards with the SetNull
            ' methods.
            Dim columnValuesArray() As Object = New Object() {AcBillPaymentTemplateAsID, AcCompanyID, AcBillPaymentTemplateMID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcBillPaymentTemplateMDesc, AcCompanyName}
            ' Assigning ItemArray converts types and checks MaxLength, so a 41-character record ID
            ' is rejected with an exception before the row is added.
            rowAcBillPaymentTemplateAsRow.ItemArray = columnValuesArray
            ' Adding applies the constraints. A record ID already in the table raises
            ' ConstraintException, and Nothing for a required string fails the non-null rule, so
            ' nothing is added in either case.
            Me.Rows.Add(rowAcBillPaymentTemplateAsRow)
            Return rowAcBillPaymentTemplateAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcBillPaymentTemplateAsID(ByVal AcBillPaymentTemplateAsID As String) As AcBillPaymentTemplateAsRow
            ' Uses the primary key declared in InitClass and returns Nothing when no row has that
            ' ID.
            Return CType(Me.Rows.Find(New Object() {AcBillPaymentTemplateAsID}),AcBillPaymentTemplateAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the columns into a new instance made by CreateInstance.
            ' InitVars rebinds the clone's column fields to its own columns, not to this table's.
            Dim cln As AcBillPaymentTemplateAsDataTable = CType(MyBase.Clone,AcBillPaymentTemplateAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy create this typed class instead of a plain DataTable.
            Return New AcBillPaymentTemplateAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, and a missing name leaves its field Nothing instead
            ' of throwing. The names must stay equal to those used in InitClass.
            Me.columnAcBillPaymentTemplateAsID = MyBase.Columns("AcBillPaymentTemplateAsID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcBillPaymentTemplateMID = MyBase.Columns("AcBillPaymentTemplateMID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcBillPaymentTemplateMDesc = MyBase.Columns("AcBillPaymentTemplateMDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order. The order is also the ItemArray order that the
            ' positional add method relies on.
            Me.columnAcBillPaymentTemplateAsID = New Global.System.Data.DataColumn("AcBillPaymentTemplateAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTemplateAsID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcBillPaymentTemplateMID = New Global.System.Data.DataColumn("AcBillPaymentTemplateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTemplateMID)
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
            Me.columnAcBillPaymentTemplateMDesc = New Global.System.Data.DataColumn("AcBillPaymentTemplateMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentTemplateMDesc)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            ' True marks the constraint as the table's primary key, which
            ' FindByAcBillPaymentTemplateAsID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcBillPaymentTemplateAs", New Global.System.Data.DataColumn() {Me.columnAcBillPaymentTemplateAsID}, true))
            ' The record ID is required, unique and limited to 40 characters. Captions only change
            ' display text, not the column names used for lookups.
            Me.columnAcBillPaymentTemplateAsID.AllowDBNull = false
            Me.columnAcBillPaymentTemplateAsID.Unique = true
            Me.columnAcBillPaymentTemplateAsID.Caption = "Record ID"
            Me.columnAcBillPaymentTemplateAsID.MaxLength = 40
            ' Company ID and template ID are required and limited to 20 characters each.
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcBillPaymentTemplateMID.AllowDBNull = false
            Me.columnAcBillPaymentTemplateMID.Caption = "Template ID"
            Me.columnAcBillPaymentTemplateMID.MaxLength = 20
            ' CreateBy, CreateDate, EditBy and EditDate are the columns left nullable, which is
            ' why only they have IsNull and SetNull helpers and guarded getters.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required but has no default value, so it must be set before a new row is
            ' added.
            Me.columnStamp.AllowDBNull = false
            ' The description and company name are required, with a limit of 100 characters each.
            Me.columnAcBillPaymentTemplateMDesc.AllowDBNull = false
            Me.columnAcBillPaymentTemplateMDesc.Caption = "Template Description"
            Me.columnAcBillPaymentTemplateMDesc.MaxLength = 100
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcBillPaymentTemplateAsRow() As AcBillPaymentTemplateAsRow
            ' Returns a detached typed row with no values set yet. It joins the table only through
            ' an add method, after the required columns have been filled.
            Return CType(Me.NewRow,AcBillPaymentTemplateAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow and when rows are loaded, so rows created through this table are
            ' the typed class; the row constructor caches this table.
            Return New AcBillPaymentTemplateAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class as the type of rows this table creates.
            Return GetType(AcBillPaymentTemplateAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so plain RowChanged subscribers are notified before typed ones.
            ' The typed event is raised only when handlers are attached, which is checked through
            ' the event's hidden backing field; the cast holds because this table creates typed
            ' rows.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcBillPaymentTemplateAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcBillPaymentTemplateAsRowChanged(Me, New AcBillPaymentTemplateAsRowChangeEvent(CType(e.Row,AcBillPaymentTemplateAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the changing notification, which fires before the change is
            ' applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcBillPaymentTemplateAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcBillPaymentTemplateAsRowChanging(Me, New AcBillPaymentTemplateAsRowChangeEvent(CType(e.Row,AcBillPaymentTemplateAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' For the deleted notification the row is already in the Deleted state, so reading its
            ' current values through the typed properties throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcBillPaymentTemplateAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcBillPaymentTemplateAsRowDeleted(Me, New AcBillPaymentTemplateAsRowChangeEvent(CType(e.Row,AcBillPaymentTemplateAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcBillPaymentTemplateAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcBillPaymentTemplateAsRowDeleting(Me, New AcBillPaymentTemplateAsRowChangeEvent(CType(e.Row,AcBillPaymentTemplateAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcBillPaymentTemplateAsRow(ByVal row As AcBillPaymentTemplateAsRow)
            ' Rows.Remove detaches the row at once, unlike Delete, so no Deleted row remains to be
            ' reported as a change later.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the table's schema type: two wildcard particles plus two fixed attributes
            ' that name the namespace and the table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21620AcBillPaymentTemplateAsDM = New ims21620AcBillPaymentTemplateAsDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements, from zero up to unbounded
            ' (Decimal.MaxValue), from the XML Schema namespace, so an inline schema may precede
            ' the data. Lax processing validates those elements only where a schema for them is
            ' known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the diffgram namespace, which
            ' holds the row data; MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values record the set's namespace and the typed table class name, so
            ' consumers of the schema can map it back to this class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcBillPaymentTemplateAsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema added to xs is the whole set's schema, since the table is defined inside
            ' it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-for-byte duplicate check as in GetTypedDataSetSchema: an identical schema
            ' already in xs means the type is returned without adding it again.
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
            ' Reached when no identical schema was found for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcBillPaymentTemplateAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table is cached at construction, and every accessor reads its column fields,
        ''' so they depend on the table's InitClass or InitVars having run.
        ''' </summary>
        Private tableAcBillPaymentTemplateAs As AcBillPaymentTemplateAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that created this row through NewRowFromBuilder.
            Me.tableAcBillPaymentTemplateAs = CType(Me.Table,AcBillPaymentTemplateAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTemplateAsID() As String
            Get
                ' Required columns are read without a guard. A row from NewRow that is read before
                ' this column is set still holds DBNull, and the cast raises InvalidCastException
                ' directly.
                Return CType(Me(Me.tableAcBillPaymentTemplateAs.AcBillPaymentTemplateAsIDColumn),String)
            End Get
            Set
                ' Assigning checks the 40-character limit and, for a row already in a table, the
                ' uniqueness of the key.
                Me(Me.tableAcBillPaymentTemplateAs.AcBillPaymentTemplateAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' Unguarded like the record ID; set it before reading on a new row.
                Return CType(Me(Me.tableAcBillPaymentTemplateAs.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTemplateMID() As String
            Get
                ' Unguarded as well; the template ID is required and limited to 20 characters.
                Return CType(Me(Me.tableAcBillPaymentTemplateAs.AcBillPaymentTemplateMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.AcBillPaymentTemplateMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' The column is nullable, so DBNull fails the cast and is rethrown as
                    ' StrongTypingException naming the column; call IsCreateByNull first to avoid
                    ' it.
                    Return CType(Me(Me.tableAcBillPaymentTemplateAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcBillPaymentTemplateAs' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Date is a value type, so a DBNull value cannot be returned and the same
                    ' StrongTypingException is raised; check IsCreateDateNull first.
                    Return CType(Me(Me.tableAcBillPaymentTemplateAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcBillPaymentTemplateAs' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Guarded the same way as CreateBy; check IsEditByNull before reading.
                    Return CType(Me(Me.tableAcBillPaymentTemplateAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcBillPaymentTemplateAs' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Guarded the same way as CreateDate; check IsEditDateNull before reading.
                    Return CType(Me(Me.tableAcBillPaymentTemplateAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcBillPaymentTemplateAs' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is required and unguarded, so reading it before it has been set on a new
                ' row raises InvalidCastException.
                Return CType(Me(Me.tableAcBillPaymentTemplateAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTemplateMDesc() As String
            Get
                ' Required and unguarded; limited to 100 characters when assigned.
                Return CType(Me(Me.tableAcBillPaymentTemplateAs.AcBillPaymentTemplateMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.AcBillPaymentTemplateMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                ' Required and unguarded; limited to 100 characters when assigned.
                Return CType(Me(Me.tableAcBillPaymentTemplateAs.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcBillPaymentTemplateAs.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' True when the column holds DBNull, which is the case where the CreateBy getter would
            ' throw.
            Return Me.IsNull(Me.tableAcBillPaymentTemplateAs.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull is the same value as DBNull.Value; storing it marks the column as
            ' empty.
            Me(Me.tableAcBillPaymentTemplateAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Use before reading CreateDate, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableAcBillPaymentTemplateAs.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcBillPaymentTemplateAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Use before reading EditBy, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableAcBillPaymentTemplateAs.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcBillPaymentTemplateAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Use before reading EditDate, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableAcBillPaymentTemplateAs.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate, which the positional add method cannot do because its Date
            ' parameter is a value type.
            Me(Me.tableAcBillPaymentTemplateAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcBillPaymentTemplateAsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are set once by the constructor and exposed read-only.
        ''' </summary>
        Private eventRow As AcBillPaymentTemplateAsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcBillPaymentTemplateAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcBillPaymentTemplateAsRow
            Get
                ' For deletion events the row may already be in the Deleted state, so its current
                ' values cannot be read then.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Passed through unchanged from the base DataRowChangeEventArgs.Action.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

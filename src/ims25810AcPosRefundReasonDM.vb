' Defines a typed ADO.NET DataSet that holds one table of refund reason records. Each record is
' keyed by a code of at most 10 characters and carries a description, a display sequence, audit
' user and date columns, an integer stamp and a one-character custom-remark flag. The outer
' DataSet creates and owns the table and caches it in tableAcPosRefundReason. InitVars refreshes
' that cache from the Tables collection after deserialization, cloning, XML reads and table
' removal. The table class builds the columns and primary key, creates typed rows through
' NewRowFromBuilder and re-raises the base row events as typed events. Each row reads and writes
' through column references cached by its table, so the table's InitVars must have run before rows
' are used.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims24200AcPosRefundReasonDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25810AcPosRefundReasonDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the single table this DataSet exposes. InitClass sets it at construction,
    ''' and InitVars reassigns it from the Tables collection by name, so it is Nothing whenever no
    ''' table named AcPosRefundReason is present.
    ''' </summary>
    Private tableAcPosRefundReason As AcPosRefundReasonDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so serialization writes the schema together with the data unless a
    ''' caller changes it through SchemaSerializationMode. InitClass also sets it back to
    ''' IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty DataSet. BeginInit and EndInit bracket InitClass so the table and its
    ''' constraints are set up as one initialization. The SchemaChanged handler is attached to both
    ''' collections after the table exists, so later removals refresh the cached table field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the DataSet from serialization data. Passing False to the base constructor leaves
    ''' schema construction to this constructor, which follows either the binary path or the
    ''' XML-schema path below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' On the binary path the base has already restored the tables, so only the cached table
        ' field is re-pointed. InitVars(False) skips re-reading the columns because the table's
        ' own deserialization constructor calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path stores the schema as a string under the key XmlSchema. It is read before
        ' the mode is checked because both branches need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema goes into a plain scratch DataSet, and the table found
        ' there is wrapped in the typed table class so the typed members work on the result. If
        ' the scratch schema has no AcPosRefundReason table, none is added here and the typed
        ' property stays Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcPosRefundReason")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosRefundReasonDataTable(ds.Tables("AcPosRefundReason")))
            End If
            ' Copies the DataSet-level settings from the loaded schema onto this instance, since
            ' the step above carried over only the table.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add brings in the columns,
            ' and any other tables or relations, from the scratch schema. InitVars then re-points
            ' the cached table and its column references.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place. SchemaChanged is then hooked the
        ' same way as in the public constructor.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached table. After the table is removed from Tables, SchemaChanged and InitVars
    ''' make this property return Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPosRefundReason() As AcPosRefundReasonDataTable
        Get
            Return Me.tableAcPosRefundReason
        End Get
    End Property
    
    ''' <summary>
    ''' Keeps the mode in a local field rather than in the base. For that reason Clone copies it
    ''' explicitly to the new instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the base collection unchanged. The attribute keeps designers from serializing it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the base relations unchanged, hidden from designer serialization like Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override the base DataSet calls to initialize a derived instance. It repeats the
    ''' constructor's BeginInit, InitClass and EndInit steps but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure without data and creates an instance of this same type, so
    ''' the cast holds. InitVars then points the clone's cached fields at its own table, and the
    ''' serialization mode, which lives in this class's field, is copied across.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25810AcPosRefundReasonDM = CType(MyBase.Clone,ims25810AcPosRefundReasonDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returns False so the Tables collection is not written out by designers, since the typed
    ''' constructor rebuilds it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables, applied to Relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this DataSet from XML through IXmlSerializable. When the XML carries an inline schema,
    ''' the instance is reset and the document is read into a scratch DataSet, then rebuilt the same
    ''' way as in the serialization constructor, so the typed table class is kept. Otherwise the XML
    ''' is read directly and InitVars re-points the cached fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and data, so the document's schema replaces the one
            ' built by InitClass instead of being merged into it.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcPosRefundReason")) Is Nothing) Then
                MyBase.Tables.Add(New AcPosRefundReasonDataTable(ds.Tables("AcPosRefundReason")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's XSD by writing it to a memory stream and parsing it back. The stream
    ''' is rewound to 0 first because writing leaves the position at the end. Passing Nothing as the
    ''' validation handler makes schema errors raise exceptions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which also refreshes the table's column references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name and casts it. If a table of that name exists but is not the typed
    ''' class, CType throws InvalidCastException. initTable False is used on the binary
    ''' deserialization path, where the table's constructor has already refreshed its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcPosRefundReason = CType(MyBase.Tables("AcPosRefundReason"),AcPosRefundReasonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPosRefundReason) Is Nothing) Then
                Me.tableAcPosRefundReason.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet-level properties, then creates the typed table and adds it. The table
    ''' constructor builds all the columns and the primary key, so the table is complete before it
    ''' joins the collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims24200AcPosRefundReasonDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcPosRefundReason = New AcPosRefundReasonDataTable()
        MyBase.Tables.Add(Me.tableAcPosRefundReason)
    End Sub
    
    ''' <summary>
    ''' Returns False so designers skip serializing the AcPosRefundReason property, following the
    ''' ShouldSerialize-plus-property-name convention.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPosRefundReason() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to both Tables and Relations. Only Remove actions re-run InitVars, so
    ''' removing the table sets the cached field to Nothing instead of leaving it on a detached
    ''' table. Additions do not update the cached field through this handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by XmlSchemaProvider on the class. It returns a complex type whose
    ''' content is any element from the DataSet's namespace, and it ensures the DataSet's own XSD is
    ''' in the schema set xs. A fresh instance is created only to produce that XSD.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims25810AcPosRefundReasonDM = New ims25810AcPosRefundReasonDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is serialized and
        ' compared byte for byte with this XSD. A match means the schema is already present, so
        ' the type is returned without adding a duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the reused buffer so a shorter schema does not keep
                    ' trailing bytes from the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first filter. The byte loop then stops at the first
                    ' mismatch, and only reaching the end of s1 counts as identical. Example: two
                    ' 1200-byte schemas that differ at zero-based byte 40 leave s1.Position at 41
                    ' rather than 1200, so the loop moves on to the next schema.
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
                ' Closing in Finally releases both streams on the early Return as well as after
                ' the loop ends.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema exists for the namespace or none matched byte for byte. The XSD
        ' is then added, even alongside other schemas with the same namespace, and the same type
        ' is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction of the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPosRefundReasonRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPosRefundReasonRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcPosRefundReasonDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPosRefundReasonRow)
        
        ''' <summary>
        ''' Cached references to the table's nine columns. InitClass creates them and InitVars looks
        ''' them up again by name. Typed rows read and write through these, so they must be
        ''' refreshed whenever the columns are rebuilt.
        ''' </summary>
        Private columnAcPosRefundReasonCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Description column, required and limited to 50 characters by InitClass.
        ''' </summary>
        Private columnAcPosRefundReasonDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal display sequence, required.
        ''' </summary>
        Private columnDisplaySeq As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional creator name of at most 20 characters; the row exposes IsCreateByNull and
        ''' SetCreateByNull for it.
        ''' </summary>
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required integer stamp column.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional flag column holding at most one character.
        ''' </summary>
        Private columnIsAllowCustomRemark As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before InitClass so the columns and the named primary-key constraint are
        ''' added to a table that already has its name. BeginInit and EndInit group that setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPosRefundReason"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read into a scratch DataSet during deserialization. It copies the name,
        ''' prefix and capacity, plus any case sensitivity, locale or namespace that differs from
        ''' the source's DataSet. InitClass is not called, so the columns arrive later through Merge
        ''' and InitVars. The source table must belong to a DataSet, because that DataSet's settings
        ''' are read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two distinct objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the columns and rows. InitVars then caches the column references by
        ''' name, since InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached references. These are Nothing until InitClass or
        ''' InitVars has run on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPosRefundReasonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPosRefundReasonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPosRefundReasonDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPosRefundReasonDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplaySeq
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
        Public ReadOnly Property IsAllowCustomRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowCustomRemark
            End Get
        End Property
        
        ''' <summary>
        ''' Counts the rows in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An out-of-range index throws from the underlying collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPosRefundReasonRow
            Get
                Return CType(Me.Rows(index),AcPosRefundReasonRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On... overrides below after the
        ''' base handlers run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPosRefundReasonRowChanging As AcPosRefundReasonRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPosRefundReasonRowChanged As AcPosRefundReasonRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPosRefundReasonRowDeleting As AcPosRefundReasonRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPosRefundReasonRowDeleted As AcPosRefundReasonRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewAcPosRefundReasonRow. The unique code, the required columns and
        ''' the length limits are checked on add, and a violation throws without adding the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPosRefundReasonRow(ByVal row As AcPosRefundReasonRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from positional values. The array order must match the column order created
        ''' in InitClass, because ItemArray assigns by position. The Date parameters cannot carry
        ''' DBNull, so a row that needs null dates is built with NewAcPosRefundReasonRow and
        ''' SetCreateDateNull or SetEditDateNull instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPosRefundReasonRow(ByVal AcPosRefundReasonCode As String, ByVal AcPosRefundReasonDesc As String, ByVal DisplaySeq As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal IsAllowCustomRemark As String) As AcPosRefundReasonRow
            Dim rowAcPosRefundReasonRow As AcPosRefundReasonRow = CType(Me.NewRow,AcPosRefundReasonRow)
            Dim columnValuesArray() As Object = New Object() {AcPosRefundReasonCode, AcPosRefundReasonDesc, DisplaySeq, CreateBy, CreateDate, EditBy, EditDate, Stamp, IsAllowCustomRemark}
            rowAcPosRefundReasonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPosRefundReasonRow)
            Return rowAcPosRefundReasonRow
        End Function
        
        ''' <summary>
        ''' Looks the code up through the primary key set in InitClass and returns Nothing when no
        ''' row has that code. Matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPosRefundReasonCode(ByVal AcPosRefundReasonCode As String) As AcPosRefundReasonRow
            Return CType(Me.Rows.Find(New Object() {AcPosRefundReasonCode}),AcPosRefundReasonRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies structure into the instance returned by CreateInstance. InitVars
        ''' then takes the cached references from the clone's own Columns collection, so the clone's
        ''' typed rows do not use this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPosRefundReasonDataTable = CType(MyBase.Clone,AcPosRefundReasonDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPosRefundReasonDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads each column by name. A missing name leaves that field Nothing instead of
        ''' raising an error, and the matching typed row property then fails when used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPosRefundReasonCode = MyBase.Columns("AcPosRefundReasonCode")
            Me.columnAcPosRefundReasonDesc = MyBase.Columns("AcPosRefundReasonDesc")
            Me.columnDisplaySeq = MyBase.Columns("DisplaySeq")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsAllowCustomRemark = MyBase.Columns("IsAllowCustomRemark")
        End Sub
        
        ''' <summary>
        ''' Creates the nine columns in the order that AddAcPosRefundReasonRow's value array relies
        ''' on, then adds the primary key and the per-column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPosRefundReasonCode = New Global.System.Data.DataColumn("AcPosRefundReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPosRefundReasonCode)
            Me.columnAcPosRefundReasonDesc = New Global.System.Data.DataColumn("AcPosRefundReasonDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPosRefundReasonDesc)
            Me.columnDisplaySeq = New Global.System.Data.DataColumn("DisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplaySeq)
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
            Me.columnIsAllowCustomRemark = New Global.System.Data.DataColumn("IsAllowCustomRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowCustomRemark)
            ' The UniqueConstraint with isPrimaryKey True makes the code column the primary key,
            ' which FindByAcPosRefundReasonCode depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPosRefundReason", New Global.System.Data.DataColumn() {Me.columnAcPosRefundReasonCode}, true))
            ' The required columns are the code, description, DisplaySeq and Stamp, and a row
            ' holding DBNull in any of them is rejected. The other columns accept DBNull and have
            ' Is...Null and Set...Null helpers on the row.
            Me.columnAcPosRefundReasonCode.AllowDBNull = false
            Me.columnAcPosRefundReasonCode.Unique = true
            Me.columnAcPosRefundReasonCode.Caption = ""
            ' MaxLength limits the stored string length. For example, an 11-character code is
            ' rejected when assigned, while a 10-character code is accepted.
            Me.columnAcPosRefundReasonCode.MaxLength = 10
            Me.columnAcPosRefundReasonDesc.AllowDBNull = false
            Me.columnAcPosRefundReasonDesc.Caption = ""
            Me.columnAcPosRefundReasonDesc.MaxLength = 50
            Me.columnDisplaySeq.AllowDBNull = false
            Me.columnDisplaySeq.Caption = ""
            Me.columnCreateBy.Caption = ""
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = ""
            Me.columnEditBy.Caption = ""
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = ""
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            ' This is the one column given a non-empty caption.
            Me.columnIsAllowCustomRemark.Caption = "Allow Custom Remark"
            Me.columnIsAllowCustomRemark.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema. The cast holds because NewRow goes
        ''' through NewRowFromBuilder. The row is not in Rows until it is added, so constraint
        ''' checks on the whole table happen then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPosRefundReasonRow() As AcPosRefundReasonRow
            Return CType(Me.NewRow,AcPosRefundReasonRow)
        End Function
        
        ''' <summary>
        ''' Makes the rows this table creates, including rows loaded from data or merged in,
        ''' instances of AcPosRefundReasonRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPosRefundReasonRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table holds, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPosRefundReasonRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handlers first, then raises the typed event when a handler is attached.
        ''' The cast of e.Row relies on rows coming from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPosRefundReasonRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPosRefundReasonRowChanged(Me, New AcPosRefundReasonRowChangeEvent(CType(e.Row,AcPosRefundReasonRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the changing event, which is raised before the change is applied to the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPosRefundReasonRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPosRefundReasonRowChanging(Me, New AcPosRefundReasonRowChangeEvent(CType(e.Row,AcPosRefundReasonRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after a row is deleted. The row is then in the Deleted state, so reading
        ''' its current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPosRefundReasonRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPosRefundReasonRowDeleted(Me, New AcPosRefundReasonRowChangeEvent(CType(e.Row,AcPosRefundReasonRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a row is deleted, while its values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPosRefundReasonRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPosRefundReasonRowDeleting(Me, New AcPosRefundReasonRowChangeEvent(CType(e.Row,AcPosRefundReasonRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and detaches the row at once. Unlike calling Delete on the row, this
        ''' leaves no Deleted row behind for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPosRefundReasonRow(ByVal row As AcPosRefundReasonRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table class. The type allows optional repeated elements from the
        ''' XML Schema namespace followed by one diffgram element, with fixed attributes naming the
        ''' DataSet namespace and the table class. The DataSet's XSD is added to xs using the same
        ''' byte-comparison check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25810AcPosRefundReasonDM = New ims25810AcPosRefundReasonDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the XmlSchema object model's way of writing unbounded
            ' occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with no MaxOccurs set means exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPosRefundReasonDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same check as at the DataSet level: a byte-identical schema already held for the
            ' namespace means nothing is added.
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
            ' Reached when no identical schema was found, so the XSD is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPosRefundReasonRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, captured once at construction. Each property takes its column
        ''' reference from it.
        ''' </summary>
        Private tableAcPosRefundReason As AcPosRefundReasonDataTable
        
        ''' <summary>
        ''' Rows are created through the table's NewRowFromBuilder, which is why the cast of Table
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPosRefundReason = CType(Me.Table,AcPosRefundReasonDataTable)
        End Sub
        
        ''' <summary>
        ''' Required columns have no null guard. A DBNull value here makes CType throw
        ''' InvalidCastException directly rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPosRefundReasonCode() As String
            Get
                Return CType(Me(Me.tableAcPosRefundReason.AcPosRefundReasonCodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPosRefundReason.AcPosRefundReasonCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPosRefundReasonDesc() As String
            Get
                Return CType(Me(Me.tableAcPosRefundReason.AcPosRefundReasonDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPosRefundReason.AcPosRefundReasonDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Decimal column, unboxed directly with no null handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcPosRefundReason.DisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPosRefundReason.DisplaySeqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional columns catch the InvalidCastException raised when the stored value is DBNull
        ''' and rethrow it as StrongTypingException. Call IsCreateByNull first to avoid this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPosRefundReason.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPosRefundReason' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosRefundReason.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot be returned as a Date, so a null CreateDate throws StrongTypingException.
        ''' Check IsCreateDateNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPosRefundReason.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPosRefundReason' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosRefundReason.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as CreateBy; a 21-character value is rejected on set because of the
        ''' 20-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPosRefundReason.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPosRefundReason' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosRefundReason.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as CreateDate, applied to the edit date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPosRefundReason.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPosRefundReason' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosRefundReason.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer column with no null handling, like the code column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPosRefundReason.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPosRefundReason.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as the other optional columns. Values longer than one character are rejected
        ''' on set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowCustomRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPosRefundReason.IsAllowCustomRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowCustomRemark' in table 'AcPosRefundReason' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPosRefundReason.IsAllowCustomRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the stored value for DBNull. The paired Set...Null method writes
        ''' Convert.DBNull, which is DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPosRefundReason.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull is allowed here because CreateBy accepts nulls. The same write to a
        ''' required column would be rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPosRefundReason.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPosRefundReason.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPosRefundReason.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPosRefundReason.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPosRefundReason.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPosRefundReason.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPosRefundReason.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAllowCustomRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcPosRefundReason.IsAllowCustomRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAllowCustomRemarkNull()
            Me(Me.tableAcPosRefundReason.IsAllowCustomRemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPosRefundReasonRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns and the action from the base event, both fixed at
        ''' construction and exposed read-only.
        ''' </summary>
        Private eventRow As AcPosRefundReasonRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPosRefundReasonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPosRefundReasonRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

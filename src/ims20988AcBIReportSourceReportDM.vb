' Holds rows of a single table keyed by a string record ID, each row carrying a report ID, a data
' source ID and name, a block of SQL text, a required integer stamp, and optional create/edit user
' and date fields. The outer DataSet builds its one typed table in InitClass, or rebuilds it when
' restored from binary or XML data. Each typed object caches references found by name: the DataSet
' holds its table and the table holds its ten columns, and the row properties read through those
' references. InitVars re-reads these references by name and must run whenever the table or its
' columns are replaced; the SchemaChanged handler does this when a table or relation is removed.
' Base row events are raised again as typed events, and the two static schema providers add this
' DataSet's XSD to a caller's XmlSchemaSet only when no byte-identical schema is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20988AcBIReportSourceReportDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20988AcBIReportSourceReportDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it on fresh construction, and
    ''' InitVars later sets it by looking the name up in Tables. If the table is removed or swapped
    ''' and InitVars does not run, the field keeps pointing at a table that is no longer in this
    ''' set.
    ''' </summary>
    Private tableAcBIReportSourceReport As AcBIReportSourceReportDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode, starting at IncludeSchema. Clone
    ''' copies it onto the new instance explicitly, so a clone keeps the same mode as its source.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a fresh instance. InitClass runs between BeginInit and EndInit so the table and
    ''' column setup counts as one initialization. SchemaChanged is then subscribed to both Tables
    ''' and Relations, so removing a table or relation makes the cached table field refresh itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached after InitClass. Adding the table inside InitClass therefore
        ' raises nothing here, and SchemaChanged would ignore an add in any case.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. The false passed to the base tells DataSet not to build the
    ''' schema itself, because this constructor restores it. For binary data the base has already
    ''' restored the tables, whose own deserialization constructor rebinds their columns.
    ''' InitVars(false) therefore only rebinds the DataSet's table field before the handlers are
    ''' attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For XML-style serialization, the schema arrives as text stored under the "XmlSchema" key
        ' of the SerializationInfo.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet, and its table is
        ' wrapped by the typed table's copy constructor. That constructor copies only table-level
        ' settings. The columns and constraints then come in through Merge with
        ' MissingSchemaAction.Add, so the typed table must be in Tables before Merge runs, or
        ' Merge would create a plain DataTable instead.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcBIReportSourceReport")) Is Nothing) Then
                MyBase.Tables.Add(New AcBIReportSourceReportDataTable(ds.Tables("AcBIReportSourceReport")))
            End If
            ' DataSet-level settings are copied before Merge. EnforceConstraints in particular
            ' decides whether the merged schema's constraints are checked from the start.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Merge has just added the columns, so the table's column fields must now be rebound
            ' by name; this overload passes true to do that.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema text is loaded straight into this instance with no
            ' scratch copy and no typed wrapping.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Restores the row data. It must come after the schema steps above, because rows can only
        ' be loaded once their columns exist.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so none of the schema rebuilding above triggers
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for the single table. It returns whatever InitVars last found under the table
    ''' name, which is Nothing if no such table is present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcBIReportSourceReport() As AcBIReportSourceReportDataTable
        Get
            Return Me.tableAcBIReportSourceReport
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in this class's own field. InitClass sets it to IncludeSchema,
    ''' and the serialization paths read it back through DetermineSchemaSerializationMode.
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
    ''' Shadows the base collection only to mark it Hidden for designer serialization; it returns
    ''' the base Tables unchanged.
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
    ''' Same as Tables: the base Relations collection is returned unchanged, only hidden from
    ''' designer serialization.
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
    ''' Lets the base DataSet ask this derived type to build its own schema. It reruns InitClass
    ''' between BeginInit and EndInit, producing the same table and columns as the default
    ''' constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies the schema but not the rows. InitVars then points the clone's cached
    ''' table field, and that table's column fields, at the objects in the clone's own collections,
    ''' so the clone's typed accessors read the clone rather than this instance. The custom
    ''' serialization mode is copied by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims20988AcBIReportSourceReportDM = CType(MyBase.Clone,ims20988AcBIReportSourceReportDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returns false so the Tables property is not persisted; the table is rebuilt by InitClass or
    ''' restored from the serialized schema instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns false for the same reason as ShouldSerializeTables; the schema defines no relations
    ''' of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Loads this instance from XML. With IncludeSchema, Reset first empties the instance so the
    ''' incoming table replaces, rather than sits beside, the one InitClass made. The rest mirrors
    ''' the deserialization constructor: read into a scratch DataSet, wrap the named table in the
    ''' typed class, copy DataSet settings, Merge with MissingSchemaAction.Add, then rebind the
    ''' cached references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcBIReportSourceReport")) Is Nothing) Then
                MyBase.Tables.Add(New AcBIReportSourceReportDataTable(ds.Tables("AcBIReportSourceReport")))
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
            ' With ExcludeSchema, the XML is read into the existing schema. InitVars runs
            ' afterwards because ReadXml may have changed the table or its columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this instance's XSD as an XmlSchema object. The schema is written to a memory
    ''' stream, rewound to position 0 so the reader starts at the first byte instead of the end, and
    ''' parsed back.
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
    ''' Convenience overload that passes true, so the table's column fields are rebound along with
    ''' the DataSet's table field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by its fixed name. If no table has that name, the field becomes Nothing
    ''' and the column rebinding is skipped. A table with that name must be an instance of the typed
    ''' class, because CType to a subclass throws InvalidCastException for a plain DataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcBIReportSourceReport = CType(MyBase.Tables("AcBIReportSourceReport"),AcBIReportSourceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcBIReportSourceReport) Is Nothing) Then
                Me.tableAcBIReportSourceReport.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets up the DataSet for a fresh instance. Turning EnforceConstraints on means the
    ''' primary-key uniqueness and the non-null column rules are checked when rows are added or
    ''' changed. The table is created and cached before it is added to Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20988AcBIReportSourceReportDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcBIReportSourceReport = New AcBIReportSourceReportDataTable()
        MyBase.Tables.Add(Me.tableAcBIReportSourceReport)
    End Sub
    
    ''' <summary>
    ''' Found by the ShouldSerialize-plus-property-name convention. Returning false keeps the typed
    ''' table property out of designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcBIReportSourceReport() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to CollectionChangeAction.Remove. On a removal, InitVars looks the table up by
    ''' name again, so the cached field becomes Nothing, or the replacement table, instead of a
    ''' table that has left the set. Add and Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSchemaProvider entry named in the class attribute. It returns a complex type whose
    ''' content is a single xs:any limited to this DataSet's namespace. It also makes sure the
    ''' DataSet's full XSD, taken from a throwaway instance, is present in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims20988AcBIReportSourceReportDM = New ims20988AcBIReportSourceReportDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas already in xs with the same target namespace are compared. This one is
        ' written once to s1 and each candidate to s2. Lengths are compared first, then bytes, and
        ' a full match returns without adding, so repeated calls do not register the schema twice.
        ' For example, a 1200-byte s1 against a 1180-byte candidate is rejected by length alone.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) clears the previous candidate's bytes, so s2 always holds only
                    ' the schema currently being checked.
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The two streams are read in step and the loop stops at the first pair of
                        ' unequal bytes. When every byte matches, s1.Position reaches s1.Length,
                        ' for example 1200 of 1200, and the schema counts as already present.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit path, including the
                ' early Return of a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has nothing in this namespace or no candidate matched byte for byte. The
        ' same complex type is returned whether or not the schema was added.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction reported by the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcBIReportSourceReportRowChangeEventHandler(ByVal sender As Object, ByVal e As AcBIReportSourceReportRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcBIReportSourceReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcBIReportSourceReportRow)
        
        ''' <summary>
        ''' Typed table with ten columns; each column is cached in one of the fields below.
        ''' InitClass fills them when the table is built fresh, and InitVars fills them by name
        ''' after cloning or deserialization. Row properties read through these fields, so a field
        ''' left Nothing makes the matching row property fail.
        ''' </summary>
        Private columnAcBIReportSourceReportID As Global.System.Data.DataColumn
        
        Private columnAcBIReportHID As Global.System.Data.DataColumn
        
        Private columnAcBIReportDataSourceID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnDataSourceName As Global.System.Data.DataColumn
        
        Private columnReportSQL As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fresh typed table. The name is set first, then InitClass creates the columns and the key
        ''' inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcBIReportSourceReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read into a scratch DataSet. Only table-level settings are copied here;
        ''' columns and rows are not, and they arrive later through Merge. CaseSensitive, Locale
        ''' (compared by culture name) and Namespace are copied only when they differ from the
        ''' source DataSet's, so the values the table would inherit are not pinned on it.
        ''' table.DataSet must not be Nothing, because it is read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' The base restores the columns and rows, then InitVars binds the column fields to them by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBIReportSourceReportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBIReportSourceReportID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBIReportHIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBIReportHID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBIReportDataSourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBIReportDataSourceID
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
        Public ReadOnly Property DataSourceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSourceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReportSQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportSQL
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows. Rows marked Deleted stay in the collection, and are counted,
        ''' until changes are accepted.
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
        ''' Indexes Rows by position, so an out-of-range index throws from the Rows collection. The
        ''' cast holds because NewRowFromBuilder makes every row an instance of the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcBIReportSourceReportRow
            Get
                Return CType(Me.Rows(index),AcBIReportSourceReportRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the On* overrides below, each time after the
        ''' base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIReportSourceReportRowChanging As AcBIReportSourceReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIReportSourceReportRowChanged As AcBIReportSourceReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIReportSourceReportRowDeleting As AcBIReportSourceReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIReportSourceReportRowDeleted As AcBIReportSourceReportRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was created with NewAcBIReportSourceReportRow on this table. Key, null
        ''' and length rules are checked at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcBIReportSourceReportRow(ByVal row As AcBIReportSourceReportRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position through ItemArray, so the argument order must match the
        ''' column order in InitClass. With constraints enforced, adding a second row with an ID
        ''' that already exists, say "R1", throws ConstraintException. An ID longer than 40
        ''' characters is rejected by MaxLength. The date parameters are Date values, so this
        ''' overload cannot leave them DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcBIReportSourceReportRow(ByVal AcBIReportSourceReportID As String, ByVal AcBIReportHID As String, ByVal AcBIReportDataSourceID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal DataSourceName As String, ByVal ReportSQL As String) As AcBIReportSourceReportRow
            Dim rowAcBIReportSourceReportRow As AcBIReportSourceReportRow = CType(Me.NewRow,AcBIReportSourceReportRow)
            Dim columnValuesArray() As Object = New Object() {AcBIReportSourceReportID, AcBIReportHID, AcBIReportDataSourceID, CreateBy, CreateDate, EditBy, EditDate, Stamp, DataSourceName, ReportSQL}
            rowAcBIReportSourceReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcBIReportSourceReportRow)
            Return rowAcBIReportSourceReportRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key, which is the record ID column marked as key in
        ''' InitClass. It returns Nothing when no row has the given ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcBIReportSourceReportID(ByVal AcBIReportSourceReportID As String) As AcBIReportSourceReportRow
            Return CType(Me.Rows.Find(New Object() {AcBIReportSourceReportID}),AcBIReportSourceReportRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns without the rows. InitVars then points the clone's
        ''' column fields at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcBIReportSourceReportDataTable = CType(MyBase.Clone,AcBIReportSourceReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called when the base needs a new table of this kind, for example when cloning, so that
        ''' it gets the typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcBIReportSourceReportDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A name not present leaves its field Nothing, so these
        ''' names must stay in step with InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcBIReportSourceReportID = MyBase.Columns("AcBIReportSourceReportID")
            Me.columnAcBIReportHID = MyBase.Columns("AcBIReportHID")
            Me.columnAcBIReportDataSourceID = MyBase.Columns("AcBIReportDataSourceID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnDataSourceName = MyBase.Columns("DataSourceName")
            Me.columnReportSQL = MyBase.Columns("ReportSQL")
        End Sub
        
        ''' <summary>
        ''' Creates the ten columns in the order that defines ItemArray positions. The typed Add
        ''' overload relies on that order, so reordering these columns means reordering its value
        ''' array too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcBIReportSourceReportID = New Global.System.Data.DataColumn("AcBIReportSourceReportID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBIReportSourceReportID)
            Me.columnAcBIReportHID = New Global.System.Data.DataColumn("AcBIReportHID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBIReportHID)
            Me.columnAcBIReportDataSourceID = New Global.System.Data.DataColumn("AcBIReportDataSourceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBIReportDataSourceID)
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
            Me.columnDataSourceName = New Global.System.Data.DataColumn("DataSourceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataSourceName)
            Me.columnReportSQL = New Global.System.Data.DataColumn("ReportSQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportSQL)
            ' The true flag makes this unique constraint the table's PrimaryKey, which is what
            ' Rows.Find searches in FindByAcBIReportSourceReportID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcBIReportSourceReport", New Global.System.Data.DataColumn() {Me.columnAcBIReportSourceReportID}, true))
            ' The record ID must be non-null, unique, and at most 40 characters. A string longer
            ' than MaxLength is rejected as soon as it is assigned, not when the row is added.
            Me.columnAcBIReportSourceReportID.AllowDBNull = false
            Me.columnAcBIReportSourceReportID.Unique = true
            Me.columnAcBIReportSourceReportID.Caption = "Record ID"
            Me.columnAcBIReportSourceReportID.MaxLength = 40
            ' Report ID and data source ID are required; their limits are 20 and 40 characters.
            Me.columnAcBIReportHID.AllowDBNull = false
            Me.columnAcBIReportHID.Caption = "Report ID"
            Me.columnAcBIReportHID.MaxLength = 20
            Me.columnAcBIReportDataSourceID.AllowDBNull = false
            Me.columnAcBIReportDataSourceID.Caption = "Data Source ID"
            Me.columnAcBIReportDataSourceID.MaxLength = 40
            ' CreateBy, CreateDate, EditBy and EditDate are the only nullable columns. That is why
            ' only they have Is*Null/Set*Null helpers and getters that turn DBNull into
            ' StrongTypingException.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is a required Integer with no default value. A new row must set it before Add,
            ' or Add throws NoNullAllowedException.
            Me.columnStamp.AllowDBNull = false
            Me.columnDataSourceName.AllowDBNull = false
            Me.columnDataSourceName.Caption = "Data Source Name"
            Me.columnDataSourceName.MaxLength = 100
            ' ReportSQL is required, but no MaxLength is set, so it keeps the DataColumn default
            ' of no length limit.
            Me.columnReportSQL.AllowDBNull = false
            Me.columnReportSQL.Caption = "Report SQL"
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already the typed row. It stays
        ''' detached until it is passed to an Add method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcBIReportSourceReportRow() As AcBIReportSourceReportRow
            Return CType(Me.NewRow,AcBIReportSourceReportRow)
        End Function
        
        ''' <summary>
        ''' Called by the base for every row it creates. It makes every row in this table an
        ''' instance of the typed class, which the casts in Item, Find and the event overrides rely
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcBIReportSourceReportRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table creates, matching what NewRowFromBuilder
        ''' returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcBIReportSourceReportRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before typed
        ''' ones. The hidden event field that VB creates is checked so the event args are only built
        ''' when someone is subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcBIReportSourceReportRowChangedEvent) Is Nothing) Then
                RaiseEvent AcBIReportSourceReportRowChanged(Me, New AcBIReportSourceReportRowChangeEvent(CType(e.Row,AcBIReportSourceReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for the moment before a change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcBIReportSourceReportRowChangingEvent) Is Nothing) Then
                RaiseEvent AcBIReportSourceReportRowChanging(Me, New AcBIReportSourceReportRowChangeEvent(CType(e.Row,AcBIReportSourceReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised after a row has been deleted. The row's current values can no
        ''' longer be read at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcBIReportSourceReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcBIReportSourceReportRowDeleted(Me, New AcBIReportSourceReportRowChangeEvent(CType(e.Row,AcBIReportSourceReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before the row is deleted, while its current values can still be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcBIReportSourceReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcBIReportSourceReportRowDeleting(Me, New AcBIReportSourceReportRowChangeEvent(CType(e.Row,AcBIReportSourceReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table altogether, unlike calling Delete on a row,
        ''' which only marks it Deleted and keeps it for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcBIReportSourceReportRow(ByVal row As AcBIReportSourceReportRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProvider entry for the table type. The sequence takes zero or more laxly
        ''' processed elements from the XML Schema namespace, followed by at least one element from
        ''' the diffgram namespace. Two fixed attributes record the DataSet namespace and the table
        ''' type name. The DataSet's XSD is then added to xs with the same byte-for-byte duplicate
        ''' check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20988AcBIReportSourceReportDM = New ims20988AcBIReportSourceReportDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcBIReportSourceReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Candidates with the same target namespace are compared length first and then byte by
            ' byte. An identical one ends the call without adding, so repeated calls register the
            ' schema only once.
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
                            ' Every byte matched, so the schema is already in xs and nothing is
                            ' added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early Return
                    ' above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found; ours is added and the complex type
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcBIReportSourceReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table the row belongs to, cached at construction. Every typed property reaches its
        ''' column through it.
        ''' </summary>
        Private tableAcBIReportSourceReport As AcBIReportSourceReportDataTable
        
        ''' <summary>
        ''' Friend, so rows are created only by the table's NewRowFromBuilder. The cast holds
        ''' because only the typed table builds these rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcBIReportSourceReport = CType(Me.Table,AcBIReportSourceReportDataTable)
        End Sub
        
        ''' <summary>
        ''' Required column, so the getter has no DBNull handling. Reading it on a fresh row before
        ''' it is set lets the InvalidCastException from converting DBNull through unwrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBIReportSourceReportID() As String
            Get
                Return CType(Me(Me.tableAcBIReportSourceReport.AcBIReportSourceReportIDColumn),String)
            End Get
            Set
                ' Assigning a string longer than 40 characters fails right away because of
                ' MaxLength. Uniqueness is checked when the row is in the table with constraints
                ' on.
                Me(Me.tableAcBIReportSourceReport.AcBIReportSourceReportIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required 20-character column with the same behaviour as the record ID property, except
        ''' that it need not be unique.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBIReportHID() As String
            Get
                Return CType(Me(Me.tableAcBIReportSourceReport.AcBIReportHIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.AcBIReportHIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBIReportDataSourceID() As String
            Get
                Return CType(Me(Me.tableAcBIReportSourceReport.AcBIReportDataSourceIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.AcBIReportDataSourceIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column. A DBNull value makes the cast fail, and that InvalidCastException is
        ''' rethrown as StrongTypingException naming the column. Call IsCreateByNull first to avoid
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcBIReportSourceReport.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcBIReportSourceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as CreateBy, but for a Date. Date is a value type and cannot itself
        ''' hold "no value", so IsCreateDateNull is the only way to test for one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcBIReportSourceReport.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcBIReportSourceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable 20-character column with the same StrongTypingException handling as CreateBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcBIReportSourceReport.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcBIReportSourceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable date with the same handling as CreateDate; check IsEditDateNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcBIReportSourceReport.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcBIReportSourceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer with no default value. Reading it before it has been set throws
        ''' InvalidCastException directly, because the getter has no wrapper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcBIReportSourceReport.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column limited to 100 characters; a longer value is rejected on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataSourceName() As String
            Get
                Return CType(Me(Me.tableAcBIReportSourceReport.DataSourceNameColumn),String)
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.DataSourceNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required column with no length limit, holding the row's SQL text as a plain string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportSQL() As String
            Get
                Return CType(Me(Me.tableAcBIReportSourceReport.ReportSQLColumn),String)
            End Get
            Set
                Me(Me.tableAcBIReportSourceReport.ReportSQLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is/Set Null pairs exist only for the four nullable columns; putting DBNull into a
        ''' required column would be rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcBIReportSourceReport.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull is the DBNull.Value singleton, the marker that IsNull tests for.
            Me(Me.tableAcBIReportSourceReport.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBIReportSourceReport.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcBIReportSourceReport.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcBIReportSourceReport.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcBIReportSourceReport.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBIReportSourceReport.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcBIReportSourceReport.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcBIReportSourceReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only, so handlers cannot
        ''' change what they were told.
        ''' </summary>
        Private eventRow As AcBIReportSourceReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcBIReportSourceReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcBIReportSourceReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction passed on from the base event args, for example Add when a row is
        ''' added, Change when it is edited, or Delete when it is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

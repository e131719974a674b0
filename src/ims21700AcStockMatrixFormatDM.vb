' Holds stock matrix format records in memory as a typed DataSet with one table. Each record has a
' string ID key, a description, stock and barcode matrix types, three pattern strings, optional
' creator and editor audit fields, and a required integer stamp. The outer class owns the table.
' It rebuilds the table on construction, deserialization and XML reading, and it publishes an XML
' schema for it. The nested table class caches its column objects, and the nested row class reads
' and writes values through those cached columns. Any change that replaces or removes the table
' must be followed by InitVars, or the cached references will point at objects this DataSet no
' longer holds.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21700AcStockMatrixFormatDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims21700AcStockMatrixFormatDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table, so the AcStockMatrixFormat property avoids a name
    ''' lookup. InitClass sets it, and InitVars resets it whenever the Tables collection is rebuilt
    ''' or shrinks. It becomes Nothing when no table named AcStockMatrixFormat is present.
    ''' </summary>
    Private tableAcStockMatrixFormat As AcStockMatrixFormatDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. InitClass sets it to IncludeSchema,
    ''' so by default the schema travels with the data. Clone copies it by hand because the base
    ''' copy does not carry this private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Runs the base setup first, then builds the table inside BeginInit/EndInit so that it is
        ' added as one initialization step.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One shared handler watches both Tables and Relations. It is attached after InitClass, so
        ' adding the initial table does not trigger a re-bind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base class from building the schema itself in the XML case, so
        ' the branches below can install the typed table instead of a plain one.
        MyBase.New(info, context, false)
        ' For binary-format data the base constructor has already restored tables and rows. The
        ' code only needs to re-point the cached table field, with false so the table's column
        ' fields are not re-bound here, and then attach the schema handlers.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The serialized schema text is read up front because both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an included schema, the schema is parsed into a throwaway plain DataSet first, so
        ' that a typed table can be built to stand in for the plain table of the same name.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXmlSchema builds only structure (tables, columns, constraints) and no rows. The
            ' rows come later from GetSerializationData.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is added only if the incoming schema defines it. If the schema lacks it,
            ' InitVars later leaves the cached field Nothing.
            If (Not (ds.Tables("AcStockMatrixFormat")) Is Nothing) Then
                ' The Friend table constructor copies naming and locale settings but no columns,
                ' so at this point the typed table is empty of columns until Merge fills them in.
                MyBase.Tables.Add(New AcStockMatrixFormatDataTable(ds.Tables("AcStockMatrixFormat")))
            End If
            ' Dataset-level settings are copied before Merge so that the merged schema is
            ' interpreted with the same name, namespace, locale and case rules as the source.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge copy the columns and constraints from the parsed
            ' schema into the column-less typed table. With preserveChanges false, incoming values
            ' win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars now binds both the table field and the table's column fields to the objects
            ' Merge created. Typed row properties would fail without this step.
            Me.InitVars
        Else
            ' With the schema excluded, the base constructor has already run
            ' InitializeDerivedDataSet, so the typed table exists. The stream's schema is read
            ' straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from the serialization info into the structure set up above.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last so that the table additions made during deserialization
        ' do not trigger redundant re-binds.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockMatrixFormat() As AcStockMatrixFormatDataTable
        Get
            ' Returns the cached field, not a lookup. After a schema change that bypasses
            ' InitVars, it can be stale or Nothing.
            Return Me.tableAcStockMatrixFormat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the private field rather than base state. DetermineSchemaSerializationMode and
            ' the serialization paths rely on this override.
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
            ' Shadowed only so the designer hides it. It returns the same collection the base
            ' holds.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadowed only so the designer hides it. It returns the same collection the base
            ' holds.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Called by the base deserialization constructor when the schema is excluded, so the typed
        ' table exists before data is read into it.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates an instance of this derived type and copies the schema into it.
        ' The cast therefore succeeds, but the copy's cached table field may still refer to its
        ' own InitClass table rather than the cloned one.
        Dim cln As ims21700AcStockMatrixFormatDM = CType(MyBase.Clone,ims21700AcStockMatrixFormatDM)
        ' Re-points the copy's table and column fields to the tables the clone actually holds.
        ' Skipping this would make typed access on the copy wrong.
        cln.InitVars
        ' Copied explicitly because the mode lives in a private field that the base cloning does
        ' not know about.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps designer serialization from writing the Tables collection. The
        ' typed table is recreated by InitClass instead of being persisted.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, applied to the relations collection, which this DataSet
        ' leaves empty.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Chooses the path from the mode recorded in the incoming XML, not from this instance's
        ' current setting.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the tables built by the constructor. Their removal fires SchemaChanged,
            ' which clears the cached table field until the new table is added and bound.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain DataSet reads both the inline schema and the rows, so the Merge
            ' below brings in data as well as structure.
            ds.ReadXml(reader)
            ' Swaps in a typed table only if the XML defines one with this name.
            If (Not (ds.Tables("AcStockMatrixFormat")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockMatrixFormatDataTable(ds.Tables("AcStockMatrixFormat")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Fills the empty typed table with the plain table's columns, constraints and rows.
            ' MissingSchemaAction.Add is what creates the columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the existing typed table from InitClass receives the XML
            ' directly. InitVars then re-binds in case ReadXml altered the collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to an in-memory buffer so that it can be re-read as an XmlSchema
        ' object. The writer is given no encoding, so its default applies.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start. Otherwise XmlSchema.Read would begin at the end of what was just
        ' written and find nothing.
        stream.Position = 0
        ' The second argument to XmlSchema.Read is a validation callback. With Nothing, schema
        ' errors raise exceptions instead of being reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form binds both the table field and the table's column fields. Clone,
        ' XML reading and SchemaChanged use it.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks up the table by name and casts it. The result is Nothing if no such table exists.
        ' A table of that name that is a plain DataTable would make the cast throw.
        Me.tableAcStockMatrixFormat = CType(MyBase.Tables("AcStockMatrixFormat"),AcStockMatrixFormatDataTable)
        ' The binary deserialization path passes false, so the column fields are left as the
        ' table's own serialization constructor set them.
        If (initTable = true) Then
            If (Not (Me.tableAcStockMatrixFormat) Is Nothing) Then
                Me.tableAcStockMatrixFormat.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' This name becomes the root element name when the DataSet is written as XML.
        Me.DataSetName = "ims21700AcStockMatrixFormatDM"
        Me.Prefix = ""
        ' EnforceConstraints true makes the primary key and the non-null rules apply as rows are
        ' added or edited, not only at a later check.
        Me.EnforceConstraints = true
        ' Set through the property, so the private mode field starts as IncludeSchema.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The new table runs its own InitClass, so the columns and the primary key exist before
        ' the table joins the collection.
        Me.tableAcStockMatrixFormat = New AcStockMatrixFormatDataTable()
        MyBase.Tables.Add(Me.tableAcStockMatrixFormat)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockMatrixFormat() As Boolean
        ' Matches the ShouldSerializeTables choice so that the designer does not persist the typed
        ' table property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals re-bind. An added table is not picked up here, so code that adds one by
        ' hand must call InitVars itself. A removal of the typed table leaves the cached field
        ' Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and schema. Building it runs the full
        ' constructor, including InitClass.
        Dim ds As ims21700AcStockMatrixFormatDM = New ims21700AcStockMatrixFormatDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding one wildcard element in this DataSet's
        ' namespace, so XML serializers accept the DataSet's content without describing each
        ' element.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The full schema is produced once and is either added to the set or recognized as already
        ' present.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema set can hold several schemas under one target namespace. An existing one is
        ' reused only if its serialized bytes match, which avoids adding a duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Serialized once, outside the loop. Each candidate is written into s2 and
                ' compared against this buffer.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 so that a candidate written after a longer one leaves no
                    ' leftover bytes.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Length is a cheap pre-check. Candidates of a different byte length are
                    ' skipped without a byte-by-byte scan.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Walks both buffers together and stops at the first unequal pair of bytes
                        ' or when s1 is exhausted. Each ReadByte advances the position by one.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is treated as a match, so the existing schema is
                        ' kept and this one is not added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Closing in Finally releases both buffers on every exit, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema shares the namespace or none of them matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcStockMatrixFormatDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockMatrixFormatRow)
        
        ''' <summary>
        ''' Each column field below is set once by InitClass and re-pointed by InitVars. The row
        ''' properties read values through these fields, so a field left Nothing breaks the matching
        ''' row property.
        ''' </summary>
        Private columnAcStockMatrixFormatID As Global.System.Data.DataColumn
        
        Private columnAcStockMatrixFormatDesc As Global.System.Data.DataColumn
        
        Private columnStockMatrixType As Global.System.Data.DataColumn
        
        Private columnBarcodeMatrixType As Global.System.Data.DataColumn
        
        Private columnStockPattern As Global.System.Data.DataColumn
        
        Private columnBarcodePattern As Global.System.Data.DataColumn
        
        Private columnStockDescription1Pattern As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Stamp column holds an integer and is the only non-null column outside the first
        ''' seven.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass because the DataSet and the serialization code
            ' locate this table by that exact name.
            Me.TableName = "AcStockMatrixFormat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrode its DataSet. Otherwise the new table keeps following whatever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name text, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns, constraints and rows from the serialized
            ' form. InitVars then binds the column fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockMatrixFormatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockMatrixFormatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockMatrixFormatDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockMatrixFormatDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockMatrixTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockMatrixType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BarcodeMatrixTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodeMatrixType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockPattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BarcodePatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodePattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription1PatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1Pattern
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockMatrixFormatRow
            Get
                ' Indexes by position in the row collection. An index outside 0 to Count - 1
                ' throws from the collection.
                Return CType(Me.Rows(index),AcStockMatrixFormatRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging with a typed row, so handlers need not cast e.Row themselves.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixFormatRowChanging As AcStockMatrixFormatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixFormatRowChanged As AcStockMatrixFormatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixFormatRowDeleting As AcStockMatrixFormatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockMatrixFormatRowDeleted As AcStockMatrixFormatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockMatrixFormatRow(ByVal row As AcStockMatrixFormatRow)
            ' Adds a row made by NewAcStockMatrixFormatRow. Constraint checks run now, so a
            ' missing required value or a duplicate ID throws and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockMatrixFormatRow(ByVal AcStockMatrixFormatID As String, ByVal AcStockMatrixFormatDesc As String, ByVal StockMatrixType As String, ByVal BarcodeMatrixType As String, ByVal StockPattern As String, ByVal BarcodePattern As String, ByVal StockDescription1Pattern As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcStockMatrixFormatRow
            ' NewRow returns the typed row class because NewRowFromBuilder is overridden.
            Dim rowAcStockMatrixFormatRow As AcStockMatrixFormatRow = CType(Me.NewRow,AcStockMatrixFormatRow)
            ' Values must follow the column order fixed in InitClass: ID, description, the two
            ' matrix types, the three patterns, CreateBy, CreateDate, EditBy, EditDate, Stamp.
            ' Twelve values for twelve columns.
            Dim columnValuesArray() As Object = New Object() {AcStockMatrixFormatID, AcStockMatrixFormatDesc, StockMatrixType, BarcodeMatrixType, StockPattern, BarcodePattern, StockDescription1Pattern, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Assigning ItemArray checks each value against its column's type and MaxLength. For
            ' example, a 21-character ID fails against the limit of 20.
            rowAcStockMatrixFormatRow.ItemArray = columnValuesArray
            ' The primary key is checked here. Adding an ID that is already present throws, and
            ' the table is left unchanged.
            Me.Rows.Add(rowAcStockMatrixFormatRow)
            Return rowAcStockMatrixFormatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockMatrixFormatID(ByVal AcStockMatrixFormatID As String) As AcStockMatrixFormatRow
            ' Searches on the primary key declared in InitClass. It returns Nothing when no row
            ' has the ID, and string comparison follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {AcStockMatrixFormatID}),AcStockMatrixFormatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copies the schema into a new instance from CreateInstance. InitVars then
            ' binds that copy's column fields to its own columns rather than leaving them unset.
            Dim cln As AcStockMatrixFormatDataTable = CType(MyBase.Clone,AcStockMatrixFormatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone and Copy produce the typed table class instead of
            ' a plain DataTable.
            Return New AcStockMatrixFormatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A name missing from Columns yields Nothing for that
            ' field, and the matching row property then fails.
            Me.columnAcStockMatrixFormatID = MyBase.Columns("AcStockMatrixFormatID")
            Me.columnAcStockMatrixFormatDesc = MyBase.Columns("AcStockMatrixFormatDesc")
            Me.columnStockMatrixType = MyBase.Columns("StockMatrixType")
            Me.columnBarcodeMatrixType = MyBase.Columns("BarcodeMatrixType")
            Me.columnStockPattern = MyBase.Columns("StockPattern")
            Me.columnBarcodePattern = MyBase.Columns("BarcodePattern")
            Me.columnStockDescription1Pattern = MyBase.Columns("StockDescription1Pattern")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets the column ordinals that the ItemArray in
            ' AddAcStockMatrixFormatRow relies on.
            Me.columnAcStockMatrixFormatID = New Global.System.Data.DataColumn("AcStockMatrixFormatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixFormatID)
            Me.columnAcStockMatrixFormatDesc = New Global.System.Data.DataColumn("AcStockMatrixFormatDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockMatrixFormatDesc)
            Me.columnStockMatrixType = New Global.System.Data.DataColumn("StockMatrixType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockMatrixType)
            Me.columnBarcodeMatrixType = New Global.System.Data.DataColumn("BarcodeMatrixType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeMatrixType)
            Me.columnStockPattern = New Global.System.Data.DataColumn("StockPattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockPattern)
            Me.columnBarcodePattern = New Global.System.Data.DataColumn("BarcodePattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodePattern)
            Me.columnStockDescription1Pattern = New Global.System.Data.DataColumn("StockDescription1Pattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1Pattern)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are Date columns. The other audit columns, CreateBy and
            ' EditBy, are strings.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is an integer column.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            ' The final true marks this unique constraint as the primary key. That is what lets
            ' Rows.Find work in FindByAcStockMatrixFormatID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockMatrixFormat", New Global.System.Data.DataColumn() {Me.columnAcStockMatrixFormatID}, true))
            ' Rules for the ID: it may not be null, must be unique, and holds at most 20
            ' characters. The caption is what bound grids show as the header.
            Me.columnAcStockMatrixFormatID.AllowDBNull = false
            Me.columnAcStockMatrixFormatID.Unique = true
            Me.columnAcStockMatrixFormatID.Caption = "Matrix Format ID"
            Me.columnAcStockMatrixFormatID.MaxLength = 20
            ' The description, both matrix types and the three patterns are required. Their
            ' MaxLength limits are 100, 10, 10 and 100 characters, enforced when values are
            ' assigned.
            Me.columnAcStockMatrixFormatDesc.AllowDBNull = false
            Me.columnAcStockMatrixFormatDesc.Caption = "Description"
            Me.columnAcStockMatrixFormatDesc.MaxLength = 100
            Me.columnStockMatrixType.AllowDBNull = false
            Me.columnStockMatrixType.Caption = "Stock Matrix Type"
            Me.columnStockMatrixType.MaxLength = 10
            Me.columnBarcodeMatrixType.AllowDBNull = false
            Me.columnBarcodeMatrixType.Caption = "Barcode Matrix Type"
            Me.columnBarcodeMatrixType.MaxLength = 10
            Me.columnStockPattern.AllowDBNull = false
            Me.columnStockPattern.Caption = "Stock Pattern"
            Me.columnStockPattern.MaxLength = 100
            Me.columnBarcodePattern.AllowDBNull = false
            Me.columnBarcodePattern.Caption = "Barcode Pattern"
            Me.columnBarcodePattern.MaxLength = 100
            Me.columnStockDescription1Pattern.AllowDBNull = false
            Me.columnStockDescription1Pattern.Caption = "Stock Description 1 Pattern"
            Me.columnStockDescription1Pattern.MaxLength = 100
            ' CreateBy and EditBy get only a length cap of 20. They and the two date columns keep
            ' AllowDBNull at its default, which is why their row getters have null checks.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is required, so a new row must have it set before it can be added.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockMatrixFormatRow() As AcStockMatrixFormatRow
            ' The row is detached and has no default values. Every required column must be set
            ' before AddAcStockMatrixFormatRow accepts it.
            Return CType(Me.NewRow,AcStockMatrixFormatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow and by the data-loading paths to create each row, which makes every
            ' row in this table an AcStockMatrixFormatRow.
            Return New AcStockMatrixFormatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table holds, so that typed row arrays are
            ' created with the right element type.
            Return GetType(AcStockMatrixFormatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event fires first. The typed event follows only if a handler is attached,
            ' so no event args object is built when no one listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockMatrixFormatRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockMatrixFormatRowChanged(Me, New AcStockMatrixFormatRowChangeEvent(CType(e.Row,AcStockMatrixFormatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is committed. A handler that throws here aborts the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockMatrixFormatRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockMatrixFormatRowChanging(Me, New AcStockMatrixFormatRowChangeEvent(CType(e.Row,AcStockMatrixFormatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The deleted row's current values can no longer be read, so handlers of this event
            ' should use the Action value or the original row version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockMatrixFormatRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockMatrixFormatRowDeleted(Me, New AcStockMatrixFormatRowChangeEvent(CType(e.Row,AcStockMatrixFormatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockMatrixFormatRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockMatrixFormatRowDeleting(Me, New AcStockMatrixFormatRowChangeEvent(CType(e.Row,AcStockMatrixFormatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockMatrixFormatRow(ByVal row As AcStockMatrixFormatRow)
            ' Rows.Remove deletes the row and immediately removes it from the collection, so it
            ' will not appear later as a pending delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' An instance is built only to read its namespace and full schema for the checks
            ' below.
            Dim ds As ims21700AcStockMatrixFormatDM = New ims21700AcStockMatrixFormatDM()
            ' The first wildcard allows any number of elements, zero or more, from the XML Schema
            ' namespace, which covers an inline schema written ahead of the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace,
            ' matching the diffgram form in which table data is exchanged.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes identify the DataSet namespace and
            ' the typed table class to the code that reads this schema.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockMatrixFormatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is published, not just this table, because the table's
            ' definition lives inside it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This uses the same duplicate check as GetTypedDataSetSchema: compare the serialized
            ' bytes against each schema under the same target namespace, and reuse one that
            ' reaches the end of the buffer without a mismatch.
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
                        ' Candidates of a different byte length are skipped before any byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or when s1 is fully read. Only the
                            ' second case returns early below.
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
            ' Reached when no existing schema under the namespace passed the comparison, so this
            ' one is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcStockMatrixFormatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once at row creation from the owning table. All property access goes through this
        ''' table's cached column fields.
        ''' </summary>
        Private tableAcStockMatrixFormat As AcStockMatrixFormatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that built the row through NewRowFromBuilder, so the cast to
            ' the typed table holds for rows made there.
            Me.tableAcStockMatrixFormat = CType(Me.Table,AcStockMatrixFormatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockMatrixFormatID() As String
            Get
                ' A required column with no cast guard. Reading it before a value is set, for
                ' example on a row fresh from NewAcStockMatrixFormatRow, is not turned into a
                ' StrongTypingException as the nullable columns are.
                Return CType(Me(Me.tableAcStockMatrixFormat.AcStockMatrixFormatIDColumn),String)
            End Get
            Set
                ' Goes through DataRow's indexer, so the column's type, MaxLength and, once the
                ' row is attached, the null and uniqueness rules are checked at assignment.
                Me(Me.tableAcStockMatrixFormat.AcStockMatrixFormatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockMatrixFormatDesc() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixFormat.AcStockMatrixFormatDescColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.AcStockMatrixFormatDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockMatrixType() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixFormat.StockMatrixTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.StockMatrixTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BarcodeMatrixType() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixFormat.BarcodeMatrixTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.BarcodeMatrixTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPattern() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixFormat.StockPatternColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.StockPatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BarcodePattern() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixFormat.BarcodePatternColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.BarcodePatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1Pattern() As String
            Get
                Return CType(Me(Me.tableAcStockMatrixFormat.StockDescription1PatternColumn),String)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.StockDescription1PatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' CreateBy allows DBNull. Casting DBNull to String fails, and the failure is
                ' rethrown as a StrongTypingException that names the column. Call IsCreateByNull
                ' first to avoid it.
                Try 
                    Return CType(Me(Me.tableAcStockMatrixFormat.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockMatrixFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                ' A DBNull CreateDate cannot become a Date, so the getter throws a
                ' StrongTypingException. IsCreateDateNull tells callers when to skip the read.
                Try 
                    Return CType(Me(Me.tableAcStockMatrixFormat.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockMatrixFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                ' Same guard as CreateBy. Check IsEditByNull before reading a row that has never
                ' been edited.
                Try 
                    Return CType(Me(Me.tableAcStockMatrixFormat.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockMatrixFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                ' Same guard as CreateDate. Check IsEditDateNull first.
                Try 
                    Return CType(Me(Me.tableAcStockMatrixFormat.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockMatrixFormat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is declared non-null, so no DBNull wrapper is applied. A row whose Stamp
                ' was never set throws from the cast itself.
                Return CType(Me(Me.tableAcStockMatrixFormat.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockMatrixFormat.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' Reads through the cached column, so it reports DBNull without the cast that makes
            ' the CreateBy getter throw.
            Return Me.IsNull(Me.tableAcStockMatrixFormat.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' The typed setter cannot store DBNull, so these Set...Null methods are the way to
            ' clear a nullable column.
            Me(Me.tableAcStockMatrixFormat.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockMatrixFormat.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate to DBNull. Afterward IsCreateDateNull returns True and the getter
            ' throws.
            Me(Me.tableAcStockMatrixFormat.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockMatrixFormat.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Clears EditBy to DBNull.
            Me(Me.tableAcStockMatrixFormat.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockMatrixFormat.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate to DBNull.
            Me(Me.tableAcStockMatrixFormat.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcStockMatrixFormatRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only, so handlers see the
        ''' values passed by the table's On... overrides.
        ''' </summary>
        Private eventRow As AcStockMatrixFormatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcStockMatrixFormatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row reference passed in is stored as-is, so handlers see the live row object.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcStockMatrixFormatRow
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
    
    ''' <summary>
    ''' This signature is shared by all four row events of the table. The sender is the table that
    ''' raised the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcStockMatrixFormatRowChangeEventHandler(ByVal sender As Object, ByVal e As AcStockMatrixFormatRowChangeEvent)
End Class

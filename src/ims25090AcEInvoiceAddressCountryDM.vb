' Holds one in-memory table of coded entries, each with a key of up to 20 characters, a required
' description, a one-character active flag, optional creator and editor names and dates, and a
' required integer stamp. The outer DataSet builds that table through InitClass and keeps a direct
' reference to it. Every path that rebuilds the schema (deserialization, XML reading, cloning,
' removing a table) ends by calling InitVars, which re-reads the table and its column references
' by name. The typed row reads and writes its values through the column references that its owning
' table caches. The four row events are re-raised with typed arguments after the base handlers
' run.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25090AcEInvoiceAddressCountryDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25090AcEInvoiceAddressCountryDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Direct reference to the single typed table. InitClass sets it and InitVars refreshes it. It
    ''' is Nothing whenever no table of that name exists, for example after the table is removed or
    ''' when a deserialized schema lacks it.
    ''' </summary>
    Private tableAcEInvoiceAddressCountry As AcEInvoiceAddressCountryDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. InitClass sets it to
    ''' IncludeSchema again during construction, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the table is added while the DataSet is in its
    ''' initializing state. The handlers are attached only after the table exists, so any later
    ''' removal of a table or relation calls InitVars and the cached references never point at a
    ''' detached table.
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
    ''' Deserialization constructor with two paths, chosen by the serialized format. For binary data
    ''' the base constructor has already restored the tables, so InitVars(false) only rebinds the
    ''' table field. The table's own deserialization constructor has already bound its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: the handlers must be hooked here as well, because the Return skips the
        ' hookup at the end of the method.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Non-binary path: the schema travels as an XML string under the "XmlSchema" key. It is
        ' read before any row data so the columns exist when the rows arrive.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the schema is first parsed into a scratch DataSet. The typed
        ' table is then created from the scratch table's settings, and Merge with
        ' MissingSchemaAction.Add copies in the columns and constraints. Only after the merge are
        ' the column fields bound, by InitVars.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only if the incoming schema has a table under this exact
            ' name. Otherwise the table field stays Nothing after InitVars.
            If (Not (ds.Tables("AcEInvoiceAddressCountry")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceAddressCountryDataTable(ds.Tables("AcEInvoiceAddressCountry")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The second argument, false, means pending changes are not preserved by the merge.
            ' Here only the schema is being merged, because the scratch DataSet holds no rows yet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema string is read straight into this instance instead
            ' of going through a scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data only after the schema is complete on both paths, because the rows
        ' need their columns to exist first.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the table. This can return Nothing if the table was removed or was missing
    ''' from a deserialized schema, so callers that rebuild the schema should check for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEInvoiceAddressCountry() As AcEInvoiceAddressCountryDataTable
        Get
            Return Me.tableAcEInvoiceAddressCountry
        End Get
    End Property
    
    ''' <summary>
    ''' Stores the mode locally. The deserialization constructor and ReadXmlSerializable decide
    ''' between their two paths by asking DetermineSchemaSerializationMode.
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
    ''' Shadows the base property only to hide it from designer serialization. It still returns the
    ''' same base collection.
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
    ''' Same as Tables: hidden from the designer but returns the base relation collection unchanged.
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
    ''' Base-class hook that rebuilds the typed schema. It runs the same InitClass as the default
    ''' constructor, so the instance ends up with the one table and its columns and constraints.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone returns an instance of this type with the schema but no rows. InitVars then
    ''' makes the table field and the column fields point at the clone's own table rather than stale
    ''' ones. The serialization mode is not part of the schema, so it is copied by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims25090AcEInvoiceAddressCountryDM = CType(MyBase.Clone,ims25090AcEInvoiceAddressCountryDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from persisting the Tables collection separately. The
    ''' typed schema already describes the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' As with tables, the relations collection is not persisted on its own. This DataSet defines
    ''' no relations anyway.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML read path used by XmlSerializer. With an embedded schema, Reset first discards the
    ''' current tables, then the content is read into a scratch DataSet and rebuilt as in the
    ''' deserialization constructor. Without one, ReadXml fills this instance directly. InitVars
    ''' runs last on both branches so the typed fields match what was read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears every table. Without it the Tables.Add below would fail because a table
            ' with the same name already exists.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcEInvoiceAddressCountry")) Is Nothing) Then
                MyBase.Tables.Add(New AcEInvoiceAddressCountryDataTable(ds.Tables("AcEInvoiceAddressCountry")))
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
    ''' Writes this DataSet's schema into a memory stream and then parses it back as an XmlSchema
    ''' object. Used by the schema-provider functions below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start. Otherwise the reader would begin at the end of what was just
        ' written and find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds both the table field and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by name. The result is Nothing if no such table exists, and the CType
    ''' would throw if a plain DataTable had been added under that name. When initTable is True and
    ''' the table is present, its column references are refreshed too. The binary deserialization
    ''' path passes False because the table's own deserialization constructor already did that.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcEInvoiceAddressCountry = CType(MyBase.Tables("AcEInvoiceAddressCountry"),AcEInvoiceAddressCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcEInvoiceAddressCountry) Is Nothing) Then
                Me.tableAcEInvoiceAddressCountry.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema. EnforceConstraints True makes the primary key and the not-null
    ''' rules apply as rows are added or changed, not only later.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25090AcEInvoiceAddressCountryDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' Sets the mode through the overridden property, which means this writes the same field
        ' declared above.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcEInvoiceAddressCountry = New AcEInvoiceAddressCountryDataTable()
        MyBase.Tables.Add(Me.tableAcEInvoiceAddressCountry)
    End Sub
    
    ''' <summary>
    ''' Keeps the designer from writing out the typed table property. The table is recreated by
    ''' InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceAddressCountry() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to removals, because an add does not invalidate the existing references. After
    ''' the typed table is removed, InitVars sets the table field to Nothing instead of leaving it
    ''' pointing at the detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute. It returns a complex type containing a single
    ''' wildcard in this DataSet's namespace, and makes sure the full DataSet schema is in the set.
    ''' The schema is added only if no byte-for-byte identical schema is already registered under
    ''' the same target namespace, so repeated calls do not create duplicates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims25090AcEInvoiceAddressCountryDM = New ims25090AcEInvoiceAddressCountryDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The duplicate check runs only when the set already holds schemas for this target
        ' namespace. Otherwise the schema is simply added below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 before each candidate so leftover bytes from an earlier, longer
                    ' schema cannot affect the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Comparing lengths first skips the byte loop for schemas that cannot match.
                    ' Only candidates of equal serialized length are compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams one byte at a time until the end or the first
                        ' difference. With two 500-byte streams that differ at byte 10, the loop
                        ' stops with Position 11. With no difference it reaches 500.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Position equals Length only if every byte matched. In that case the
                        ' existing schema is reused and this one is not added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early Return as well, so both memory streams are always closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, or when none existed for this namespace.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The handler receives the typed row and the
    ''' row action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcEInvoiceAddressCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As AcEInvoiceAddressCountryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcEInvoiceAddressCountryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceAddressCountryRow)
        
        ''' <summary>
        ''' Each column field is set either by InitClass when the table is built, or by InitVars,
        ''' which finds the column by name after a clone or deserialization. The row properties go
        ''' through these fields.
        ''' </summary>
        Private columnAcEInvoiceAddressCountryID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryDesc As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name is set before InitClass so the columns and the primary-key constraint are
        ''' created on a table that already has its final name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcEInvoiceAddressCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used when rebuilding from a scratch DataSet. It copies only the table-level settings,
        ''' and copies CaseSensitive, Locale and Namespace only where the source table differs from
        ''' its DataSet, so the rest keep following this DataSet. The source table must belong to a
        ''' DataSet, because its DataSet's settings are read. Columns are not copied here. They
        ''' arrive later through Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString.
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
        ''' Deserialization constructor: the base restores the columns and rows, and InitVars then
        ''' binds the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a cached field. A field is Nothing if its column is missing
        ''' from a schema this table was rebuilt from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceAddressCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceAddressCountryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceAddressCountryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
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
        
        ''' <summary>
        ''' Counts every entry in Rows, so a deleted row is still counted until its changes are
        ''' accepted.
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
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEInvoiceAddressCountryRow
            Get
                Return CType(Me.Rows(index),AcEInvoiceAddressCountryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised from the On... overrides below only when at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceAddressCountryRowChanging As AcEInvoiceAddressCountryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceAddressCountryRowChanged As AcEInvoiceAddressCountryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceAddressCountryRowDeleting As AcEInvoiceAddressCountryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceAddressCountryRowDeleted As AcEInvoiceAddressCountryRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been made by this table's NewRow or NewAcEInvoiceAddressCountryRow.
        ''' Adding enforces the key and not-null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEInvoiceAddressCountryRow(ByVal row As AcEInvoiceAddressCountryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The array order must match the column order
        ''' set in InitClass: ID, description, active flag, CreateBy, CreateDate, EditBy, EditDate,
        ''' Stamp. Because the dates are typed Date, this overload cannot leave them null. To store
        ''' null dates, use NewAcEInvoiceAddressCountryRow and the Set...Null methods instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceAddressCountryRow(ByVal AcEInvoiceAddressCountryID As String, ByVal AcEInvoiceAddressCountryDesc As String, ByVal IsActive As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcEInvoiceAddressCountryRow
            Dim rowAcEInvoiceAddressCountryRow As AcEInvoiceAddressCountryRow = CType(Me.NewRow,AcEInvoiceAddressCountryRow)
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceAddressCountryID, AcEInvoiceAddressCountryDesc, IsActive, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Assigning ItemArray checks each value against its column. An ID longer than 20
            ' characters or an IsActive value longer than 1 character is rejected here, before the
            ' row is added.
            rowAcEInvoiceAddressCountryRow.ItemArray = columnValuesArray
            ' Adding a second row whose ID equals an existing one fails the unique primary key.
            ' For example, two rows with ID "A" cannot both be in the table.
            Me.Rows.Add(rowAcEInvoiceAddressCountryRow)
            Return rowAcEInvoiceAddressCountryRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key declared in InitClass and returns Nothing when no
        ''' row matches. String matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceAddressCountryID(ByVal AcEInvoiceAddressCountryID As String) As AcEInvoiceAddressCountryRow
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceAddressCountryID}),AcEInvoiceAddressCountryRow)
        End Function
        
        ''' <summary>
        ''' After the base copies the schema, InitVars makes the clone's column fields refer to its
        ''' own columns instead of leaving them unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEInvoiceAddressCountryDataTable = CType(MyBase.Clone,AcEInvoiceAddressCountryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create this typed table instead of a plain DataTable, so
        ''' the casts in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEInvoiceAddressCountryDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. Any column missing from the current schema leaves
        ''' its field as Nothing, and the matching row property would then fail when used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEInvoiceAddressCountryID = MyBase.Columns("AcEInvoiceAddressCountryID")
            Me.columnAcEInvoiceAddressCountryDesc = MyBase.Columns("AcEInvoiceAddressCountryDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        ''' <summary>
        ''' Defines the columns in a fixed order that AddAcEInvoiceAddressCountryRow relies on, then
        ''' the key and the per-column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEInvoiceAddressCountryID = New Global.System.Data.DataColumn("AcEInvoiceAddressCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID)
            Me.columnAcEInvoiceAddressCountryDesc = New Global.System.Data.DataColumn("AcEInvoiceAddressCountryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryDesc)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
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
            ' The final True marks this unique constraint as the primary key.
            ' FindByAcEInvoiceAddressCountryID depends on that primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEInvoiceAddressCountry", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceAddressCountryID}, true))
            ' The key column rejects nulls and duplicates and holds at most 20 characters.
            Me.columnAcEInvoiceAddressCountryID.AllowDBNull = false
            Me.columnAcEInvoiceAddressCountryID.Unique = true
            Me.columnAcEInvoiceAddressCountryID.Caption = "E-Invoice Address Country ID"
            Me.columnAcEInvoiceAddressCountryID.MaxLength = 20
            ' The description is required and limited to 100 characters.
            Me.columnAcEInvoiceAddressCountryDesc.AllowDBNull = false
            Me.columnAcEInvoiceAddressCountryDesc.Caption = "Description"
            Me.columnAcEInvoiceAddressCountryDesc.MaxLength = 100
            ' The flag is required and at most one character long. It is kept as a string rather
            ' than a Boolean.
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            ' CreateBy, CreateDate, EditBy and EditDate have no AllowDBNull = false, so they
            ' accept DBNull. They are the only columns with Is...Null and Set...Null helpers on
            ' the row.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' The stamp is required. As an Integer column it has no length limit.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that holds the column defaults. The row joins the table
        ''' only after it is passed to AddAcEInvoiceAddressCountryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEInvoiceAddressCountryRow() As AcEInvoiceAddressCountryRow
            Return CType(Me.NewRow,AcEInvoiceAddressCountryRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base creates, including rows from loading or merging, an instance of
        ''' the typed row class. The typed casts throughout depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEInvoiceAddressCountryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type this table uses, so it matches NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEInvoiceAddressCountryRow)
        End Function
        
        ''' <summary>
        ''' The base event fires first. The typed event is raised only if its backing delegate has
        ''' handlers, so no argument object is created otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceAddressCountryRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceAddressCountryRowChanged(Me, New AcEInvoiceAddressCountryRowChangeEvent(CType(e.Row,AcEInvoiceAddressCountryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the change that is about to happen. An exception from a handler here
        ''' prevents the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceAddressCountryRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceAddressCountryRowChanging(Me, New AcEInvoiceAddressCountryRowChangeEvent(CType(e.Row,AcEInvoiceAddressCountryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. The row is in the Deleted state at that point, so its
        ''' current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEInvoiceAddressCountryRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceAddressCountryRowDeleted(Me, New AcEInvoiceAddressCountryRowChangeEvent(CType(e.Row,AcEInvoiceAddressCountryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEInvoiceAddressCountryRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceAddressCountryRowDeleting(Me, New AcEInvoiceAddressCountryRowChangeEvent(CType(e.Row,AcEInvoiceAddressCountryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row completely rather than marking it Deleted, so no pending
        ''' delete is recorded for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEInvoiceAddressCountryRow(ByVal row As AcEInvoiceAddressCountryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It returns a complex type made of two lax wildcards,
        ''' one from the XML Schema namespace (zero to unbounded) and one required diffgram element,
        ''' plus fixed attributes that give the DataSet namespace and the table type name. Like the
        ''' DataSet version, it adds the full DataSet schema to the set unless an identical one is
        ''' already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is built only to read its namespace and to produce the schema that
            ' is registered.
            Dim ds As ims25090AcEInvoiceAddressCountryDM = New ims25090AcEInvoiceAddressCountryDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence of the schema wildcard.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is expected after the schema elements. Lax processing
            ' validates it only where a declaration is available.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed name must match the table class name for the schema to describe this
            ' type.
            attribute2.FixedValue = "AcEInvoiceAddressCountryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema: it compares serialized lengths, then
            ' bytes, against every schema registered under the target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the previous candidate's bytes before writing the next one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The two schemas are identical only if the byte loop reached the end
                            ' of s1.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Registers the schema only when no identical one was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcEInvoiceAddressCountryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, captured once when the row is built. Every property reaches its column
        ''' through this table's cached column fields.
        ''' </summary>
        Private tableAcEInvoiceAddressCountry As AcEInvoiceAddressCountryDataTable
        
        ''' <summary>
        ''' Called only from NewRowFromBuilder. The cast succeeds because that method is defined on
        ''' the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcEInvoiceAddressCountry = CType(Me.Table,AcEInvoiceAddressCountryDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull handling here, because the key column disallows nulls once the row is
        ''' part of the table. Setting a value longer than 20 characters is rejected by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceAddressCountry.AcEInvoiceAddressCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.AcEInvoiceAddressCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The description is required, so the getter uses a plain cast like the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceAddressCountry.AcEInvoiceAddressCountryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.AcEInvoiceAddressCountryDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A one-character string flag. The column enforces the length limit when a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceAddressCountry.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CreateBy may hold DBNull, and casting DBNull to String raises InvalidCastException. That
        ''' error is rethrown as a StrongTypingException that names the column. Call IsCreateByNull
        ''' before reading to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceAddressCountry.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcEInvoiceAddressCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as CreateBy, for the date column. A null CreateDate throws rather
        ''' than returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceAddressCountry.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcEInvoiceAddressCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditBy follows the same pattern as CreateBy: check IsEditByNull first, or expect a
        ''' StrongTypingException when the value is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceAddressCountry.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcEInvoiceAddressCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null EditDate throws a StrongTypingException. IsEditDateNull tells whether the value
        ''' is safe to read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceAddressCountry.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcEInvoiceAddressCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stamp is required and Integer-typed, so there is no DBNull wrapper. Setting a value
        ''' that cannot convert to Integer is rejected by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceAddressCountry.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceAddressCountry.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair exists only for the four nullable columns: CreateBy,
        ''' CreateDate, EditBy and EditDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceAddressCountry.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull is the same value as DBNull.Value, which the base treats as null for
            ' this column.
            Me(Me.tableAcEInvoiceAddressCountry.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' Checking this before reading CreateDate avoids the StrongTypingException in its
            ' getter.
            Return Me.IsNull(Me.tableAcEInvoiceAddressCountry.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clearing CreateDate is allowed because the column permits DBNull.
            Me(Me.tableAcEInvoiceAddressCountry.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' A True result means reading EditBy would throw.
            Return Me.IsNull(Me.tableAcEInvoiceAddressCountry.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Stores DBNull in EditBy. After that, IsEditByNull returns True.
            Me(Me.tableAcEInvoiceAddressCountry.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Tells whether the EditDate getter can be read without an exception.
            Return Me.IsNull(Me.tableAcEInvoiceAddressCountry.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate by storing DBNull, which the column allows.
            Me(Me.tableAcEInvoiceAddressCountry.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcEInvoiceAddressCountryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event refers to. The same instance is passed to every handler.
        ''' </summary>
        Private eventRow As AcEInvoiceAddressCountryRow
        
        ''' <summary>
        ''' What happened to the row, taken from the base event's arguments, for example Add, Change
        ''' or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's On... overrides build this object from the base event's row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcEInvoiceAddressCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcEInvoiceAddressCountryRow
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

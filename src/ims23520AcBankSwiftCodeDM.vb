' Holds bank swift code records (an ID string, a description, creator and editor names and dates,
' and an integer stamp) in an in-memory DataSet with typed tables and rows. The outer class
' creates and registers one AcBankSwiftCode table at construction and caches a reference to it.
' InitVars refreshes that reference after deserialization, cloning or the removal of a table, and
' rebuilds from XML or serialized data go through a scratch DataSet when the schema is included.
' The table class defines the columns and the unique key, builds typed rows through
' NewRowFromBuilder, and re-raises row events with a typed argument. Rows read and write values
' through the table's cached column fields, so InitVars must run after any schema rebuild before
' row properties are used.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims23520AcBankSwiftCodeDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims23520AcBankSwiftCodeDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "AcBankSwiftCode" in Tables. InitClass sets it on
    ''' construction, and InitVars re-reads it by name. It is Nothing whenever no table of that name
    ''' is present, so the AcBankSwiftCode property can return Nothing.
    ''' </summary>
    Private tableAcBankSwiftCode As AcBankSwiftCodeDataTable
    
    ''' <summary>
    ''' Backing value for the SchemaSerializationMode override. It starts as IncludeSchema and
    ''' InitClass sets IncludeSchema again, so a new instance writes its schema with its data unless
    ''' a caller changes this value.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so the table and its constraint are added
        ' as a single initialization batch.
        Me.BeginInit
        Me.InitClass
        ' One handler watches both Tables and Relations. It is attached only after InitClass has
        ' added the table, and SchemaChanged acts only on removals, so a later removal of the
        ' table resets the cached field through InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false as the third argument makes the base constructor skip building the schema,
        ' so the branches below restore the schema themselves.
        MyBase.New(info, context, false)
        ' For binary input the tables are already in place at this point. InitVars(false) only
        ' re-reads the dataset's table reference and leaves the table's column fields untouched,
        ' and the early Return skips the XML schema handling below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The non-binary path needs the schema text stored under the "XmlSchema" key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' When the schema is included, it is first loaded into a plain scratch DataSet. This lets
        ' the "AcBankSwiftCode" table be wrapped in the typed table class before its columns are
        ' merged into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcBankSwiftCode")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings such as name,
                ' casing, locale, namespace, prefix and capacity. The columns arrive later through
                ' Merge with MissingSchemaAction.Add.
                MyBase.Tables.Add(New AcBankSwiftCodeDataTable(ds.Tables("AcBankSwiftCode")))
            End If
            ' The dataset-level settings from the scratch schema are copied onto this instance
            ' before the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The scratch dataset holds only schema at this point, so with preserveChanges false
            ' and MissingSchemaAction.Add this merge brings in columns, constraints and relations
            ' but no rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars() re-reads both the table reference and the table's column fields, which
            ' stayed Nothing until the merge added the columns.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored from the serialization info only after the schema exists on either
        ' branch, because rows need their columns in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only at the end, after the whole schema has been restored,
        ' just as in the public constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcBankSwiftCode() As AcBankSwiftCodeDataTable
        Get
            ' Returns the cached field rather than looking the table up, so the result reflects
            ' the most recent InitClass or InitVars call.
            Return Me.tableAcBankSwiftCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Only stored here. Clone copies it onto the clone explicitly because the value lives
            ' in this class's private field.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the same collection as MyBase.Tables. The Shadows declaration only hides it
            ' from designer serialization, and the typed AcBankSwiftCode property carries the
            ' content instead.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Runs the same schema setup as the public constructor and adds a fresh AcBankSwiftCode
        ' table, but it attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' After the base clone, InitVars points the clone's cached table and column fields at the
        ' objects the clone actually holds. Without that step the typed property of the clone
        ' would return Nothing or a mismatched table.
        Dim cln As ims23520AcBankSwiftCodeDM = CType(MyBase.Clone,ims23520AcBankSwiftCodeDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the designer from persisting the Tables and Relations collections.
        ' The table content is exposed through the AcBankSwiftCode property, which is marked for
        ' content serialization.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' When the incoming XML carries its schema, Reset discards the current tables, including
        ' the one InitClass added. The whole document, schema and rows, is then read into a
        ' scratch dataset, and unlike the serialization constructor the merge below brings in rows
        ' as well.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            ' The typed wrapper is added only if the document defines a table with that exact
            ' name. Otherwise the merge adds whatever tables the XML defines as plain tables, and
            ' the cached field becomes Nothing.
            If (Not (ds.Tables("AcBankSwiftCode")) Is Nothing) Then
                MyBase.Tables.Add(New AcBankSwiftCodeDataTable(ds.Tables("AcBankSwiftCode")))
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
            ' Without an inline schema the XML is read directly into the existing typed table.
            ' InitVars then refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and the stream is rewound to 0 before parsing; without
        ' the rewind the reader would start at the end and find no content. Passing Nothing as the
        ' handler to XmlSchema.Read makes schema errors throw.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always refreshes the table's column fields as well.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table has that name, the result is Nothing. If a table with that name exists but
        ' is not the typed class, the CType raises InvalidCastException.
        Me.tableAcBankSwiftCode = CType(MyBase.Tables("AcBankSwiftCode"),AcBankSwiftCodeDataTable)
        If (initTable = true) Then
            ' The Nothing check protects the column refresh when the table is absent, for example
            ' after it has been removed.
            If (Not (Me.tableAcBankSwiftCode) Is Nothing) Then
                Me.tableAcBankSwiftCode.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Fixes the dataset name, namespace and constraint enforcement that XML reads and writes
        ' use, and that GetTypedDataSetSchema and GetTypedTableSchema read from a fresh instance.
        Me.DataSetName = "ims23520AcBankSwiftCodeDM"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ims23520AcBankSwiftCodeDM.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before the table is added, so the cached reference already points
        ' at the registered table.
        Me.tableAcBankSwiftCode = New AcBankSwiftCodeDataTable
        MyBase.Tables.Add(Me.tableAcBankSwiftCode)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcBankSwiftCode() As Boolean
        ' Found by the ShouldSerialize naming convention of the component model. Returning false
        ' keeps the designer from writing the table property's value.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a refresh. Once the table leaves Tables, InitVars sets the cached
        ' field to Nothing (or to another table of that name), so the property never hands out a
        ' detached table. Additions are ignored until some later InitVars call.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The fresh instance is used only to read the namespace and produce the schema. The
        ' returned type is a sequence holding one wildcard element restricted to that namespace.
        Dim ds As ims23520AcBankSwiftCodeDM = New ims23520AcBankSwiftCodeDM
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for the same target namespace, each one is serialized
        ' and compared against this dataset's schema. A match returns the type without adding a
        ' second copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2, so it holds only the schema currently being
                    ' compared and not leftovers from a longer previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte length are skipped without reading. For example,
                    ' with s1 at 480 bytes, a stored schema of 512 bytes goes straight to the next
                    ' candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream. The loop stops when s1 is
                        ' exhausted or a pair of bytes differs.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' The candidate counts as already present when the loop has consumed all
                        ' of s1. In that case the type is returned and the set is left unchanged.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no stored schema matched. The schema is added, and
        ' the same complex type is returned in both cases.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcBankSwiftCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As AcBankSwiftCodeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcBankSwiftCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcBankSwiftCodeRow)
        
        ''' <summary>
        ''' Column fields are filled by InitClass on creation and re-read by name in InitVars. Row
        ''' properties reach their values through these fields, so a field left Nothing makes the
        ''' matching row accessor fail.
        ''' </summary>
        Private columnAcBankSwiftCodeID As Global.System.Data.DataColumn
        
        Private columnAcBankSwiftCodeDesc As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, so the table already has its name when the
            ' columns and the constraint are added.
            Me.TableName = "AcBankSwiftCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Casing, locale and namespace are copied only when they differ from the source's
            ' dataset; otherwise the values come from whichever dataset this table joins. These
            ' comparisons require the source table to belong to a DataSet, which both callers
            ' satisfy because they take the table from ds.Tables.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' No columns or constraints are created here. A table built this way stays empty of
            ' schema until a merge supplies its columns.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns, and InitVars then caches them by name for
            ' the row accessors.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBankSwiftCodeIDColumn() As Global.System.Data.DataColumn
            Get
                ' This and the other column properties return the cached field, not a fresh
                ' lookup.
                Return Me.columnAcBankSwiftCodeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBankSwiftCodeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBankSwiftCodeDesc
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
                ' Counts every entry in Rows, which still includes rows marked Deleted until their
                ' changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcBankSwiftCodeRow
            Get
                ' An index outside 0 to Count-1 fails inside Rows before the cast is reached.
                Return CType(Me.Rows(index),AcBankSwiftCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the On* overrides below, each after the base handling of
        ''' the same event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBankSwiftCodeRowChanging As AcBankSwiftCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBankSwiftCodeRowChanged As AcBankSwiftCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBankSwiftCodeRowDeleting As AcBankSwiftCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBankSwiftCodeRowDeleted As AcBankSwiftCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcBankSwiftCodeRow(ByVal row As AcBankSwiftCodeRow)
            ' The row must come from this table. Adding it checks the non-null columns and the key
            ' on AcBankSwiftCodeID, so a duplicate ID is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcBankSwiftCodeRow(ByVal AcBankSwiftCodeID As String, ByVal AcBankSwiftCodeDesc As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcBankSwiftCodeRow
            Dim rowAcBankSwiftCodeRow As AcBankSwiftCodeRow = CType(Me.NewRow,AcBankSwiftCodeRow)
            ' ItemArray assigns values by position, so this order must match the column order in
            ' InitClass. Because the two dates are Date parameters, this overload cannot leave
            ' CreateDate or EditDate null; use NewAcBankSwiftCodeRow with SetCreateDateNull for
            ' that.
            Dim columnValuesArray() As Object = New Object() {AcBankSwiftCodeID, AcBankSwiftCodeDesc, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcBankSwiftCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcBankSwiftCodeRow)
            Return rowAcBankSwiftCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcBankSwiftCodeID(ByVal AcBankSwiftCodeID As String) As AcBankSwiftCodeRow
            ' Rows.Find searches by the primary key set in InitClass, and it returns Nothing when
            ' no row has that ID, for example on an empty table.
            Return CType(Me.Rows.Find(New Object() {AcBankSwiftCodeID}),AcBankSwiftCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars makes the clone's column fields point at the clone's own columns instead of
            ' staying Nothing.
            Dim cln As AcBankSwiftCodeDataTable = CType(MyBase.Clone,AcBankSwiftCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy create the new table through this method, which is why the
            ' CType in Clone succeeds.
            Return New AcBankSwiftCodeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name and gives Nothing for a missing name rather than an error,
            ' so a renamed column shows up later as a failing row accessor.
            Me.columnAcBankSwiftCodeID = MyBase.Columns("AcBankSwiftCodeID")
            Me.columnAcBankSwiftCodeDesc = MyBase.Columns("AcBankSwiftCodeDesc")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added here fixes the positions that
            ' AddAcBankSwiftCodeRow relies on when it sets ItemArray.
            Me.columnAcBankSwiftCodeID = New Global.System.Data.DataColumn("AcBankSwiftCodeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBankSwiftCodeID)
            Me.columnAcBankSwiftCodeDesc = New Global.System.Data.DataColumn("AcBankSwiftCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBankSwiftCodeDesc)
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
            ' Passing true makes AcBankSwiftCodeID the table's primary key.
            ' FindByAcBankSwiftCodeID depends on this key, and it is what rejects duplicate IDs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockBrand", New Global.System.Data.DataColumn() {Me.columnAcBankSwiftCodeID}, true))
            ' The ID may not be null and is limited to 20 characters, so assigning a 21-character
            ' string is rejected.
            Me.columnAcBankSwiftCodeID.AllowDBNull = false
            Me.columnAcBankSwiftCodeID.Unique = true
            Me.columnAcBankSwiftCodeID.Caption = "Bank Swift Code"
            Me.columnAcBankSwiftCodeID.MaxLength = 20
            ' The description is required and limited to 100 characters. The caption only affects
            ' how the column is displayed.
            Me.columnAcBankSwiftCodeDesc.AllowDBNull = false
            Me.columnAcBankSwiftCodeDesc.Caption = "Description"
            Me.columnAcBankSwiftCodeDesc.MaxLength = 100
            ' CreateBy, CreateDate, EditBy and EditDate keep the default of allowing DBNull, which
            ' is why the row class offers an Is...Null and Set...Null pair for each of them.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp allows no null but has no default, so it must be assigned on a new row before
            ' that row is added to the table.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcBankSwiftCodeRow() As AcBankSwiftCodeRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast always holds. The row
            ' stays detached and has no values until it is filled and added.
            Return CType(Me.NewRow,AcBankSwiftCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an AcBankSwiftCodeRow, which the casts in the row
            ' event overrides depend on.
            Return New AcBankSwiftCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds.
            Return GetType(AcBankSwiftCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first, so the untyped RowChanged listeners are notified
            ' before the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent AcBankSwiftCodeRowChanged(Me, New AcBankSwiftCodeRowChangeEvent(CType(e.Row,AcBankSwiftCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed. This lets listeners inspect e.Action while the
            ' row still holds its earlier state.
            MyBase.OnRowChanging(e)
            RaiseEvent AcBankSwiftCodeRowChanging(Me, New AcBankSwiftCodeRowChangeEvent(CType(e.Row,AcBankSwiftCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row has been marked deleted, so its current values can no longer be
            ' read through the typed properties.
            MyBase.OnRowDeleted(e)
            RaiseEvent AcBankSwiftCodeRowDeleted(Me, New AcBankSwiftCodeRowChangeEvent(CType(e.Row,AcBankSwiftCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            RaiseEvent AcBankSwiftCodeRowDeleting(Me, New AcBankSwiftCodeRowChangeEvent(CType(e.Row,AcBankSwiftCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcBankSwiftCodeRow(ByVal row As AcBankSwiftCodeRow)
            ' Rows.Remove takes the row out of the collection instead of leaving it marked
            ' Deleted, so no pending delete remains for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the table's XML type: any number of optional elements from the XML Schema
            ' namespace (an inline schema), followed by exactly one diffgram element, both
            ' validated laxly.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims23520AcBankSwiftCodeDM = New ims23520AcBankSwiftCodeDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" and "tableTypeName" attributes record the dataset namespace
            ' and the typed table class name in the type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcBankSwiftCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to the set with the same duplicate check that
            ' GetTypedDataSetSchema uses.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
                            
                            ' As in the dataset version, reaching the end of s1 counts the stored
                            ' schema as a match.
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcBankSwiftCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table used by every property accessor, so the accessors avoid casting
        ''' Me.Table on each call.
        ''' </summary>
        Private tableAcBankSwiftCode As AcBankSwiftCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows are created only through NewRowFromBuilder on
            ' AcBankSwiftCodeDataTable.
            Me.tableAcBankSwiftCode = CType(Me.Table,AcBankSwiftCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBankSwiftCodeID() As String
            Get
                ' There is no DBNull handling because the column disallows null in the table.
                ' Reading it on a fresh row before assignment raises the plain
                ' InvalidCastException.
                Return CType(Me(Me.tableAcBankSwiftCode.AcBankSwiftCodeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBankSwiftCode.AcBankSwiftCodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBankSwiftCodeDesc() As String
            Get
                ' Same rule as the ID: the description is required, so a DBNull value here means
                ' the row was never filled.
                Return CType(Me(Me.tableAcBankSwiftCode.AcBankSwiftCodeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcBankSwiftCode.AcBankSwiftCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' When the column holds DBNull, the CType raises InvalidCastException, which
                    ' is rethrown as StrongTypingException. Callers should test IsCreateByNull
                    ' first.
                    Return CType(Me(Me.tableAcBankSwiftCode.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcBankSwiftCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBankSwiftCode.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' A Date cannot represent absence, so IsCreateDateNull is the only way to
                    ' detect a missing creation date without catching the exception.
                    Return CType(Me(Me.tableAcBankSwiftCode.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcBankSwiftCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter always stores a Date and cannot clear the value. SetCreateDateNull
                ' does that.
                Me(Me.tableAcBankSwiftCode.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcBankSwiftCode.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcBankSwiftCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBankSwiftCode.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Same DBNull rule as CreateDate. Any InvalidCastException here is reported as
                    ' a DBNull value.
                    Return CType(Me(Me.tableAcBankSwiftCode.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcBankSwiftCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores a Date only. SetEditDateNull is the way to clear the value.
                Me(Me.tableAcBankSwiftCode.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is non-null in the table, so this getter has no DBNull wrapper, like the
                ' ID.
                Return CType(Me(Me.tableAcBankSwiftCode.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBankSwiftCode.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' IsNull checks the row's current value for DBNull through the cached column.
            Return Me.IsNull(Me.tableAcBankSwiftCode.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull is the DBNull value, which the nullable column accepts. The typed
            ' getter throws StrongTypingException afterwards until a new value is set.
            Me(Me.tableAcBankSwiftCode.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBankSwiftCode.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate, which the Date-typed setter cannot do.
            Me(Me.tableAcBankSwiftCode.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcBankSwiftCode.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcBankSwiftCode.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBankSwiftCode.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcBankSwiftCode.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcBankSwiftCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Captures the row and the action at the moment the table raises the event.
        ''' </summary>
        Private eventRow As AcBankSwiftCodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcBankSwiftCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Keeps a reference to the live row, not a snapshot, so handlers see any later changes
            ' made to it.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcBankSwiftCodeRow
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

' Holds one in-memory table of seventeen columns as a strongly typed DataSet, together with a
' typed table class, a typed row class, an event-argument class and a delegate for the table's
' four row events. A new DataSet builds its table and columns through InitClass. The serialization
' constructor, ReadXmlSerializable and Clone instead get the table from elsewhere and then call
' InitVars, so that the cached table and column fields point at the live objects. Typed row
' properties read and write through those cached column fields, so any path that replaces the
' table or its columns has to end in InitVars. Two shared schema methods add the DataSet schema to
' an XmlSchemaSet unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims23210AcRazerMerchantServiceAsDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims23210AcRazerMerchantServiceAsDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it for a new DataSet, and InitVars
    ''' re-reads it by table name. It is therefore Nothing whenever the Tables collection holds no
    ''' table of that name, for example right after Reset or after loading a schema that omits it.
    ''' </summary>
    Private tableAcRazerMerchantServiceAs As AcRazerMerchantServiceAsDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, and InitClass sets the same value again. The
    ''' SchemaSerializationMode override reads and writes this field, and Clone copies it explicitly
    ''' to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the table, its columns and its primary key
        ' constraint are added as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The schema-change handler is attached only after InitClass has added the table, and it
        ' reacts only to removals. A later removal of the table re-runs InitVars and clears the
        ' cached field instead of leaving it pointing at a detached table.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false asks the base not to build the schema from the payload. The branches below
        ' rebuild it themselves, either from the binary restore or by parsing the XmlSchema
        ' string.
        MyBase.New(info, context, false)
        ' In the binary branch the tables are taken as already restored by the base constructor.
        ' InitVars(false) re-points only the cached table field and does not re-read the column
        ' fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the key XmlSchema. Depending on the mode, it
        ' is parsed either into a scratch DataSet or straight into this one.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the payload's schema wins: the named table is wrapped in the typed
        ' class, DataSet-level settings are copied over, and Merge adds the columns and
        ' constraints. In the other mode the string is read directly into this DataSet with
        ' ReadXmlSchema.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table of that name, no typed table is added, and the later
            ' InitVars leaves the cached field as Nothing.
            If (Not (ds.Tables("AcRazerMerchantServiceAs")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings and creates no
                ' columns. The columns arrive through the Merge below, so the order matters: add
                ' the table, copy the settings, Merge, then InitVars.
                MyBase.Tables.Add(New AcRazerMerchantServiceAsDataTable(ds.Tables("AcRazerMerchantServiceAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The scratch DataSet carries only schema here. Because a typed table of the same name
            ' is already present, MissingSchemaAction.Add puts the scratch columns and constraints
            ' into that typed instance rather than into a new plain table.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the column fields bind to the merged columns; before Merge those
            ' name lookups would return Nothing.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is complete, so incoming values have columns to
        ' land in.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, the removal handler is hooked last, after the table has
        ' been added.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcRazerMerchantServiceAs() As AcRazerMerchantServiceAsDataTable
        Get
            ' Returns the cached field rather than a fresh lookup. It can be Nothing after the
            ' table has been removed, or if the table was absent from a loaded schema.
            Return Me.tableAcRazerMerchantServiceAs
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
            ' Only stores the value. The base reads it back when deciding whether to write the
            ' schema along with serialized data.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowing exists only to hide the collection from designer serialization through the
            ' attribute. It returns the same base collection, so changes made through it raise the
            ' same CollectionChanged events that SchemaChanged listens to.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Like Tables, this hides the relations collection from designer serialization while
            ' returning the base collection unchanged. InitClass defines no relations.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Follows the same BeginInit, InitClass, EndInit steps as the public constructor, but
        ' attaches no removal handler.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast assumes the base clone yields an instance of this class. InitVars then
        ' re-points the clone's cached table and column fields at the clone's own objects. The
        ' serialization mode is copied by hand because it lives in a private field.
        Dim cln As ims23210AcRazerMerchantServiceAsDM = CType(MyBase.Clone,ims23210AcRazerMerchantServiceAsDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the Tables collection from being persisted as a property; the
        ' table is described by the schema instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise for relations, of which InitClass defines none.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Handles XML written with or without an inline schema. The mode is detected from the
        ' reader's content, not taken from the SchemaSerializationMode property.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing typed table first. Its removal raises CollectionChanged, so
            ' SchemaChanged runs InitVars and the cached field stays Nothing until the table is
            ' rebuilt below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet reads both schema and rows. The typed table created from it gets
            ' its columns and rows through the Merge that follows.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcRazerMerchantServiceAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcRazerMerchantServiceAsDataTable(ds.Tables("AcRazerMerchantServiceAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here Merge brings in both columns and rows, since the scratch DataSet was filled by
            ' ReadXml. InitVars afterwards binds the column fields to the new columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the data is read into the existing tables. InitVars then
            ' refreshes the cached fields in case ReadXml changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back as an XmlSchema object, which is the
        ' form that XML serialization asks for.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream at its end, so it is rewound before reading; without this the
        ' reader would start at the end of the data.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand that also refreshes the table's column fields. The binary deserialization path
        ' calls the overload with False to skip that.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. A missing table yields Nothing, while a table of that name
        ' that is not the typed class makes the CType throw InvalidCastException.
        Me.tableAcRazerMerchantServiceAs = CType(MyBase.Tables("AcRazerMerchantServiceAs"),AcRazerMerchantServiceAsDataTable)
        If (initTable = true) Then
            ' The guard skips the column refresh when the table is absent, so this method does not
            ' fail on a DataSet whose schema lacks the table.
            If (Not (Me.tableAcRazerMerchantServiceAs) Is Nothing) Then
                Me.tableAcRazerMerchantServiceAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The DataSet name set here is the root name used in XML and schema output.
        Me.DataSetName = "ims23210AcRazerMerchantServiceAsDM"
        Me.Prefix = ""
        ' With constraints enforced, the primary key and the non-null rules set up in the table's
        ' InitClass are checked as rows are added and changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created and added in one step, so the cached field and the Tables
        ' collection refer to the same instance without an InitVars call.
        Me.tableAcRazerMerchantServiceAs = New AcRazerMerchantServiceAsDataTable()
        MyBase.Tables.Add(Me.tableAcRazerMerchantServiceAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcRazerMerchantServiceAs() As Boolean
        ' Returning false keeps the typed table property from being persisted as a separate
        ' designer property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a refresh; adding a table does not. Each shown path that adds a
        ' table therefore either sets the field itself, as InitClass does, or calls InitVars
        ' afterwards.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text. The returned complex
        ' type is a sequence holding one wildcard element in that namespace.
        Dim ds As ims23210AcRazerMerchantServiceAsDM = New ims23210AcRazerMerchantServiceAsDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already holds schemas for this target namespace, each one is serialized and
        ' compared byte for byte with this one. An identical match returns the type without adding
        ' a duplicate; any other outcome falls through to xs.Add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This schema is written once into s1, while s2 is reused for each candidate in
                ' turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write stops bytes from a previous, longer
                    ' candidate from being left behind and compared.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot be identical, so the byte loop runs only
                    ' when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance together, and the loop stops at the end or at the
                        ' first byte that differs. For two 100-byte schemas that differ at index
                        ' 39, s1.Position ends at 40, not 100, so the check below fails and the
                        ' next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A position equal to the length means every byte matched, so the existing
                        ' schema is kept and nothing is added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both buffers on the early return as well as on the
                ' fall-through path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the set has no schema for this target namespace, or when none matched
        ' exactly.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the table's four typed row events. The argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcRazerMerchantServiceAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcRazerMerchantServiceAsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcRazerMerchantServiceAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcRazerMerchantServiceAsRow)
        
        ''' <summary>
        ''' The column fields below are cached references. InitClass sets them for a new table, and
        ''' InitVars sets them when the columns come from a merge, clone or deserialization. The
        ''' typed row properties read through them, so a stale field would point at a column this
        ''' table no longer holds.
        ''' </summary>
        Private columnAcRazerMerchantServiceAsID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A required string of at most 20 characters, separate from the primary key column above.
        ''' </summary>
        Private columnAcRazerMerchantServiceID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Optional, at most 20 characters; rows expose IsAcCompanyIDNull and SetAcCompanyIDNull
        ''' for it.
        ''' </summary>
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stored as a one-character string rather than a Boolean, with "Y" as its default value.
        ''' </summary>
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnRMSCategory As Global.System.Data.DataColumn
        
        Private columnRMSCountry As Global.System.Data.DataColumn
        
        Private columnRMSProductGroup As Global.System.Data.DataColumn
        
        Private columnRMSProductCode As Global.System.Data.DataColumn
        
        Private columnRMSProductName As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CreateDate and EditDate are the only Date columns, and neither has a length limit.
        ''' </summary>
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only Integer column. It is required and has no default, so every row must set it
        ''' before it is added.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so the columns and the constraint are
            ' created on a table that already has the name that InitVars and the DataSet look up.
            Me.TableName = "AcRazerMerchantServiceAs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used when a table is rebuilt from a loaded schema. It copies the name and
            ' table-level settings but creates no columns, leaving those to the Merge that follows
            ' in the DataSet code.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the source table overrides its DataSet's value;
            ' otherwise the new table keeps inheriting from the DataSet it joins. The source table
            ' must belong to a DataSet, since table.DataSet is read without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than by object identity.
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
            ' The base restores the table from the serialized payload. InitVars then binds the
            ' column fields by name to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcRazerMerchantServiceAsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcRazerMerchantServiceAsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcRazerMerchantServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcRazerMerchantServiceID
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
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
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
        Public ReadOnly Property RMSCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RMSCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RMSProductGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RMSProductCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RMSProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMSProductName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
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
                ' Counts the entries in Rows, which include rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcRazerMerchantServiceAsRow
            Get
                ' Casts the row at the given position. An index outside 0 to Count minus 1 raises
                ' the row collection's own exception.
                Return CType(Me.Rows(index),AcRazerMerchantServiceAsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised from the OnRow overrides, after the base handlers
        ''' have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcRazerMerchantServiceAsRowChanging As AcRazerMerchantServiceAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcRazerMerchantServiceAsRowChanged As AcRazerMerchantServiceAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcRazerMerchantServiceAsRowDeleting As AcRazerMerchantServiceAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcRazerMerchantServiceAsRowDeleted As AcRazerMerchantServiceAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcRazerMerchantServiceAsRow(ByVal row As AcRazerMerchantServiceAsRow)
            ' Rows.Add checks the primary key and the required columns, so a duplicate ID or a
            ' missing required value throws here and the row stays detached.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcRazerMerchantServiceAsRow(ByVal AcRazerMerchantServiceAsID As String, ByVal AcRazerMerchantServiceID As String, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal IsActive As String, ByVal RMSCategory As String, ByVal RMSCountry As String, ByVal RMSProductGroup As String, ByVal RMSProductCode As String, ByVal RMSProductName As String, ByVal StockDescription1 As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcRazerMerchantServiceAsRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
            Dim rowAcRazerMerchantServiceAsRow As AcRazerMerchantServiceAsRow = CType(Me.NewRow,AcRazerMerchantServiceAsRow)
            ' Values must follow the column order of InitClass, with the record ID first and Stamp
            ' seventeenth. For example, passing CreateDate and EditDate in swapped positions would
            ' store each in the other's column without error, because both are Date.
            Dim columnValuesArray() As Object = New Object() {AcRazerMerchantServiceAsID, AcRazerMerchantServiceID, AcCompanyID, AcStockID, AcStockUOMID, IsActive, RMSCategory, RMSCountry, RMSProductGroup, RMSProductCode, RMSProductName, StockDescription1, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Setting ItemArray converts each value to its column type and checks MaxLength, so a
            ' 41-character record ID throws before the row is added.
            rowAcRazerMerchantServiceAsRow.ItemArray = columnValuesArray
            ' Rows.Add is where the key and non-null rules are checked; the row is returned only
            ' if that succeeds.
            Me.Rows.Add(rowAcRazerMerchantServiceAsRow)
            Return rowAcRazerMerchantServiceAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcRazerMerchantServiceAsID(ByVal AcRazerMerchantServiceAsID As String) As AcRazerMerchantServiceAsRow
            ' Rows.Find searches on the primary key declared in InitClass and returns Nothing when
            ' no row has the given ID.
            Return CType(Me.Rows.Find(New Object() {AcRazerMerchantServiceAsID}),AcRazerMerchantServiceAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast assumes the base clone builds its copy through CreateInstance. InitVars
            ' then re-binds the column fields by name to the columns the clone holds.
            Dim cln As AcRazerMerchantServiceAsDataTable = CType(MyBase.Clone,AcRazerMerchantServiceAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base a typed instance whenever it needs a new empty table of this kind.
            Return New AcRazerMerchantServiceAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name, so a column renamed in InitClass must be renamed here
            ' too. A name that is not found leaves its field Nothing, and the row property that
            ' uses it then has no column to read.
            Me.columnAcRazerMerchantServiceAsID = MyBase.Columns("AcRazerMerchantServiceAsID")
            Me.columnAcRazerMerchantServiceID = MyBase.Columns("AcRazerMerchantServiceID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnRMSCategory = MyBase.Columns("RMSCategory")
            Me.columnRMSCountry = MyBase.Columns("RMSCountry")
            Me.columnRMSProductGroup = MyBase.Columns("RMSProductGroup")
            Me.columnRMSProductCode = MyBase.Columns("RMSProductCode")
            Me.columnRMSProductName = MyBase.Columns("RMSProductName")
            Me.columnStockDescription1 = MyBase.Columns("StockDescription1")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that the seventeen-argument add method and ItemArray
            ' rely on. Each is Element-mapped, so it is written as a child element in XML.
            Me.columnAcRazerMerchantServiceAsID = New Global.System.Data.DataColumn("AcRazerMerchantServiceAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcRazerMerchantServiceAsID)
            Me.columnAcRazerMerchantServiceID = New Global.System.Data.DataColumn("AcRazerMerchantServiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcRazerMerchantServiceID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnRMSCategory = New Global.System.Data.DataColumn("RMSCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSCategory)
            Me.columnRMSCountry = New Global.System.Data.DataColumn("RMSCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSCountry)
            Me.columnRMSProductGroup = New Global.System.Data.DataColumn("RMSProductGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductGroup)
            Me.columnRMSProductCode = New Global.System.Data.DataColumn("RMSProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductCode)
            Me.columnRMSProductName = New Global.System.Data.DataColumn("RMSProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMSProductName)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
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
            ' The final True marks this constraint as the primary key, which Rows.Find needs. It
            ' covers the record ID column alone.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcRazerMerchantServiceAs", New Global.System.Data.DataColumn() {Me.columnAcRazerMerchantServiceAsID}, true))
            ' The key column is required, unique and at most 40 characters long.
            Me.columnAcRazerMerchantServiceAsID.AllowDBNull = false
            Me.columnAcRazerMerchantServiceAsID.Unique = true
            ' Captions are display labels only; InitVars and the row properties find columns by
            ' name, not by caption.
            Me.columnAcRazerMerchantServiceAsID.Caption = "Record ID"
            Me.columnAcRazerMerchantServiceAsID.MaxLength = 40
            Me.columnAcRazerMerchantServiceID.AllowDBNull = false
            Me.columnAcRazerMerchantServiceID.Caption = "Fiuu ID"
            Me.columnAcRazerMerchantServiceID.MaxLength = 20
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            ' IsActive is required but defaults to "Y", so a new row passes the non-null check
            ' even if the caller never sets it. Its one-character limit rejects longer values such
            ' as "Yes".
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.DefaultValue = CType("Y",String)
            Me.columnIsActive.MaxLength = 1
            ' The five columns from here down to the product name are required strings, limited to
            ' 20, 100, 40, 20 and 100 characters in that order.
            Me.columnRMSCategory.AllowDBNull = false
            Me.columnRMSCategory.Caption = "Category"
            Me.columnRMSCategory.MaxLength = 20
            Me.columnRMSCountry.AllowDBNull = false
            Me.columnRMSCountry.Caption = "Country"
            Me.columnRMSCountry.MaxLength = 100
            Me.columnRMSProductGroup.AllowDBNull = false
            Me.columnRMSProductGroup.Caption = "Product Group"
            Me.columnRMSProductGroup.MaxLength = 40
            Me.columnRMSProductCode.AllowDBNull = false
            Me.columnRMSProductCode.Caption = "Product Code"
            Me.columnRMSProductCode.MaxLength = 20
            Me.columnRMSProductName.AllowDBNull = false
            Me.columnRMSProductName.Caption = "Product Name"
            Me.columnRMSProductName.MaxLength = 100
            ' The stock description is one of the four optional columns, with a 100-character
            ' limit.
            Me.columnStockDescription1.Caption = "Stock Description 1"
            Me.columnStockDescription1.MaxLength = 100
            ' The audit columns that follow are all required and have no defaults. Every new row
            ' must therefore set the creator, the editor, both dates and Stamp before it is added.
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.AllowDBNull = false
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.AllowDBNull = false
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.AllowDBNull = false
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp gets no caption and no length limit, only the non-null rule.
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcRazerMerchantServiceAsRow() As AcRazerMerchantServiceAsRow
            ' The new row is detached. It already carries defaults such as IsActive "Y", but it is
            ' not in Rows until it is passed to the add method.
            Return CType(Me.NewRow,AcRazerMerchantServiceAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Lets the base create typed rows, which every cast of a NewRow result in this table
            ' depends on.
            Return New AcRazerMerchantServiceAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table uses, for example when it builds typed row
            ' arrays.
            Return GetType(AcRazerMerchantServiceAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event runs first, then the typed event with the same row and action. The
            ' cast holds because this table builds only typed rows.
            MyBase.OnRowChanged(e)
            RaiseEvent AcRazerMerchantServiceAsRowChanged(Me, New AcRazerMerchantServiceAsRowChangeEvent(CType(e.Row,AcRazerMerchantServiceAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so a handler that throws here stops
            ' the change.
            MyBase.OnRowChanging(e)
            RaiseEvent AcRazerMerchantServiceAsRowChanging(Me, New AcRazerMerchantServiceAsRowChangeEvent(CType(e.Row,AcRazerMerchantServiceAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after deletion, when the row's current values can no longer be read through
            ' its properties.
            MyBase.OnRowDeleted(e)
            RaiseEvent AcRazerMerchantServiceAsRowDeleted(Me, New AcRazerMerchantServiceAsRowChangeEvent(CType(e.Row,AcRazerMerchantServiceAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent AcRazerMerchantServiceAsRowDeleting(Me, New AcRazerMerchantServiceAsRowChangeEvent(CType(e.Row,AcRazerMerchantServiceAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcRazerMerchantServiceAsRow(ByVal row As AcRazerMerchantServiceAsRow)
            ' Remove takes the row out of the collection entirely instead of marking it deleted,
            ' so no pending deletion is left behind.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type used when this table is serialized on its own. The content is
            ' any number of XML Schema elements followed by one diffgram element, with fixed
            ' attributes naming the namespace and the typed table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims23210AcRazerMerchantServiceAsDM = New ims23210AcRazerMerchantServiceAsDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts the inline schema zero or more times. Lax means an
            ' element is validated only when a declaration for it is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard, required once, accepts the diffgram that carries the rows.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace comes from a fresh DataSet, whose InitClass does not set Namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcRazerMerchantServiceAsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The rest repeats the DataSet-level check: the schema is added to xs only when no
            ' byte-identical schema for the same target namespace is already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The candidate buffer is cleared before each write, just as in the
                        ' DataSet method.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte, so only a full run to the end of
                            ' s1 counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both buffers are closed whether the match returned early or the loop ran
                    ' out.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for this target namespace exists or none matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcRazerMerchantServiceAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, set once at construction. The properties below reach their columns
        ''' through its column fields.
        ''' </summary>
        Private tableAcRazerMerchantServiceAs As AcRazerMerchantServiceAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are built by their table through NewRowFromBuilder, so Me.Table is already the
            ' typed table when this runs.
            Me.tableAcRazerMerchantServiceAs = CType(Me.Table,AcRazerMerchantServiceAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcRazerMerchantServiceAsID() As String
            Get
                ' Required columns are read with a plain cast and no DBNull handling, relying on
                ' AllowDBNull being false for them.
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.AcRazerMerchantServiceAsIDColumn),String)
            End Get
            Set
                ' Changing the key of a row that is already in the table is checked against the
                ' primary key, so a duplicate value throws.
                Me(Me.tableAcRazerMerchantServiceAs.AcRazerMerchantServiceAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcRazerMerchantServiceID() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.AcRazerMerchantServiceIDColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.AcRazerMerchantServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    ' Optional columns catch the InvalidCastException that a DBNull value causes
                    ' and rethrow it as a StrongTypingException. Call IsAcCompanyIDNull first to
                    ' avoid it.
                    Return CType(Me(Me.tableAcRazerMerchantServiceAs.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'AcRazerMerchantServiceAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Try 
                    ' Same DBNull handling as AcCompanyID; IsAcStockIDNull lets callers test
                    ' first.
                    Return CType(Me(Me.tableAcRazerMerchantServiceAs.AcStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'AcRazerMerchantServiceAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    ' Same DBNull handling; check IsAcStockUOMIDNull before reading.
                    Return CType(Me(Me.tableAcRazerMerchantServiceAs.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'AcRazerMerchantServiceAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                ' Returns the one-character flag as stored; it is not converted to a Boolean.
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RMSCategory() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.RMSCategoryColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.RMSCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RMSCountry() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.RMSCountryColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.RMSCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RMSProductGroup() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.RMSProductGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.RMSProductGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RMSProductCode() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.RMSProductCodeColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.RMSProductCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RMSProductName() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.RMSProductNameColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.RMSProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    ' Same DBNull handling; check IsStockDescription1Null before reading.
                    Return CType(Me(Me.tableAcRazerMerchantServiceAs.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcRazerMerchantServiceAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                ' Returned as a Date value; the column is required, so no null check is made.
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Integer value, required by the column, read with a direct cast.
                Return CType(Me(Me.tableAcRazerMerchantServiceAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcRazerMerchantServiceAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyIDNull() As Boolean
            ' True when the column holds DBNull in the row's current version.
            Return Me.IsNull(Me.tableAcRazerMerchantServiceAs.AcCompanyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyIDNull()
            ' Writes DBNull, which only the four optional columns accept; the required columns
            ' have no matching setter.
            Me(Me.tableAcRazerMerchantServiceAs.AcCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantServiceAs.AcStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDNull()
            Me(Me.tableAcRazerMerchantServiceAs.AcStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantServiceAs.AcStockUOMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDNull()
            Me(Me.tableAcRazerMerchantServiceAs.AcStockUOMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription1Null() As Boolean
            Return Me.IsNull(Me.tableAcRazerMerchantServiceAs.StockDescription1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription1Null()
            Me(Me.tableAcRazerMerchantServiceAs.StockDescription1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcRazerMerchantServiceAsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are fixed at construction and exposed read-only, so handlers
        ''' cannot swap the row they receive.
        ''' </summary>
        Private eventRow As AcRazerMerchantServiceAsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcRazerMerchantServiceAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcRazerMerchantServiceAsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' One of the DataRowAction values, such as Add, Change or Delete, passed through
                ' unchanged from the base event.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

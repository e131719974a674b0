' Holds one table of per-company mail settings in an in-memory DataSet and gives typed access to
' it. The table's columns are an ID key, a description, a company ID, an email address and name,
' an outgoing server host, port and timeout, login name and password, and several one-character
' flags. The dataset builds the table in InitClass and keeps a private reference to it. InitVars
' refreshes that reference, and each column reference, whenever the table objects are rebuilt:
' after binary or XML deserialization, Clone, XML reading or removal of a table. The row class
' reads and writes values through the column references held by its table, and the table raises
' typed row events carrying an event-args object with the row and its action. Because of this,
' InitClass or InitVars must have run before any typed row property is used.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims31480PopAcCompanyEmailSettingDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims31480PopAcCompanyEmailSettingDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the single table held in MyBase.Tables, returned by the
    ''' Acvw_popAcCompanyEmailSetting property. InitClass sets it during construction, and InitVars
    ''' re-reads it by name after any path that replaces the table objects. If a table is swapped in
    ''' without InitVars running, this field keeps pointing at the old object.
    ''' </summary>
    Private tableAcvw_popAcCompanyEmailSetting As Acvw_popAcCompanyEmailSettingDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema, InitClass sets it again, and Clone copies it onto the clone so both instances
    ''' serialize the same way.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset: InitClass creates the table and adds it between BeginInit and
    ''' EndInit. SchemaChanged is then hooked to the table and relation collections so that a later
    ''' removal refreshes the cached field. SchemaChanged ignores Add, so the initial Tables.Add
    ''' inside InitClass would cause no refresh even if the handler were attached first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The same handler instance serves both collections, so one method reacts to a change in
        ' either tables or relations.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. Passing false to the base constructor stops it from building
    ''' the schema itself; this constructor then rebuilds the schema from the payload in one of
    ''' three ways: binary format, XML with the schema included, or XML without it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary payload: the base has already restored the tables, and the typed table's own
        ' serialization constructor called its InitVars. So InitVars(false) only re-reads the
        ' table reference. Handlers are attached, and the method returns early without calling
        ' GetSerializationData.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML format the schema travels as a single string stored under the "XmlSchema" key
        ' of the serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet rather than directly
        ' into this one, so the named table can be recreated as the typed table class before any
        ' columns are merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table by that name, no typed table is added and InitVars later
            ' leaves the cached field Nothing, so the typed property returns Nothing.
            If (Not (ds.Tables("Acvw_popAcCompanyEmailSetting")) Is Nothing) Then
                ' The Friend copy constructor copies only the name and table-level settings, not
                ' columns. The columns arrive through the Merge below, and InitVars then caches
                ' references to them.
                MyBase.Tables.Add(New Acvw_popAcCompanyEmailSettingDataTable(ds.Tables("Acvw_popAcCompanyEmailSetting")))
            End If
            ' Dataset-level settings are copied from the scratch copy before the merge so that the
            ' merged tables and the constraints enforced during the merge follow the serialized
            ' values, for example the case sensitivity used for key comparisons.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add brings in the columns
            ' of the typed table and any other tables or relations the schema defined that this
            ' dataset lacks.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars refreshes both the table reference and every column
            ' reference. This is required here because the columns were created by Merge, not by
            ' InitClass.
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read straight into this dataset
            ' instead of going through the scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, so each value lands in an existing
        ' column.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made while rebuilding the schema
        ' above never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for the one table. It returns the cached field, which is Nothing if a
    ''' deserialized schema lacked a table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Acvw_popAcCompanyEmailSetting() As Acvw_popAcCompanyEmailSettingDataTable
        Get
            Return Me.tableAcvw_popAcCompanyEmailSetting
        End Get
    End Property
    
    ''' <summary>
    ''' Keeps the serialization mode per instance. The XML deserialization paths decide the mode
    ''' from the incoming stream through DetermineSchemaSerializationMode, not from this property.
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
    ''' Shadows the base property only to hide it from designer serialization. It returns the very
    ''' same collection, so adding or removing through it still triggers SchemaChanged.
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
    ''' Same shadowing as Tables: the base relation collection is returned unchanged, with designer
    ''' serialization hidden.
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
    ''' Base DataSet hook for rebuilding the derived schema. It runs the same InitClass as the
    ''' public constructor, inside BeginInit and EndInit, so the table and its constraint are
    ''' recreated with their fixed settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then points the
    ''' clone's cached table and column fields at the clone's own objects, so typed access on the
    ''' clone never touches this instance's table. The schema mode is copied explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims31480PopAcCompanyEmailSettingDM = CType(MyBase.Clone,ims31480PopAcCompanyEmailSettingDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps the Tables collection out of designer serialization, because the table
    ''' structure is rebuilt by InitClass rather than persisted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise kept out of designer serialization. This dataset defines no relations
    ''' in InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this dataset from XML through the XmlSerializer path. It mirrors the deserialization
    ''' constructor: with an included schema the content goes through a scratch DataSet and is
    ''' merged in; otherwise it is read directly, and both branches end with a full InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables. Their removal raises SchemaChanged, which runs
            ' InitVars and leaves the cached field Nothing until the typed table is re-added
            ' below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch DataSet reads both the inline schema and the data, so the
            ' Merge below carries rows as well as columns.
            ds.ReadXml(reader)
            ' Only a table with exactly this name is promoted to the typed class. Any other tables
            ' in the XML arrive through Merge as plain DataTables.
            If (Not (ds.Tables("Acvw_popAcCompanyEmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCompanyEmailSettingDataTable(ds.Tables("Acvw_popAcCompanyEmailSetting")))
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
            ' Without an inline schema the XML is read into the existing typed table. InitVars
            ' then re-caches references, in case reading added columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's XSD as an XmlSchema object: the schema is written to a memory
    ''' stream, rewound and parsed back. Both schema-provider methods call this to publish the
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes the XmlTextWriter write UTF-8 without a byte-order mark, which
        ' the reader below accepts.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the stream sits at its end, and the reader would
        ' see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that refreshes the table reference and, when the table exists, all of
    ''' its column references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Finds the table by name rather than keeping the old object, so it stays correct after Reset,
    ''' Merge or Clone. If the table under that name is a plain DataTable rather than the typed
    ''' class, the CType raises InvalidCastException. If no such table exists, the field becomes
    ''' Nothing and the column refresh is skipped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcvw_popAcCompanyEmailSetting = CType(MyBase.Tables("Acvw_popAcCompanyEmailSetting"),Acvw_popAcCompanyEmailSettingDataTable)
        ' Passing False skips re-caching columns. The binary deserialization path uses that
        ' because the table's own serialization constructor has already done it.
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcCompanyEmailSetting) Is Nothing) Then
                Me.tableAcvw_popAcCompanyEmailSetting.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the fixed schema: the dataset name matches the XmlRoot attribute on the class, and the
    ''' prefix is empty. EnforceConstraints is true, so the table's unique key and its non-null
    ''' rules are checked whenever rows change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims31480PopAcCompanyEmailSettingDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' Set through the property, so a subclass override of SchemaSerializationMode would also
        ' see this value.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcCompanyEmailSetting = New Acvw_popAcCompanyEmailSettingDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcCompanyEmailSetting)
    End Sub
    
    ''' <summary>
    ''' Keeps the typed table property out of designer serialization, consistent with
    ''' ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcCompanyEmailSetting() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Refreshes cached references only on Remove. Add and Refresh actions are ignored. For
    ''' example, Tables.Remove on the typed table leaves the field Nothing, because InitVars finds
    ''' no table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It describes the dataset
    ''' to XML serialization as a sequence holding one wildcard element in the dataset's namespace.
    ''' It adds the dataset's XSD to the given set unless a byte-identical schema is already
    ''' registered for the same target namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to obtain the namespace and schema, so runtime changes
        ' made to other instances never affect the published schema.
        Dim ds As ims31480PopAcCompanyEmailSettingDM = New ims31480PopAcCompanyEmailSettingDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when the set already holds schemas for this target
        ' namespace. Otherwise the schema is added straight away.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is serialized once into s1 and compared against each
                ' registered schema written into s2.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 lets one stream be reused for every registered schema without
                    ' leftover bytes from the previous candidate.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so the byte loop runs only when
                    ' the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance together until a byte differs or s1 is exhausted.
                        ' For example, with 3-byte streams that differ at the second byte, both
                        ' reads happen before the comparison, so s1.Position stops at 2 rather
                        ' than 3 and no match is reported.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The complex type is
                        ' returned without registering a duplicate schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every path, including the early return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no registered schema matched byte for byte, so
        ' this dataset's schema is added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the four typed row events. It hands the subscriber the typed row
    ''' and its DataRowAction instead of the base DataRowChangeEventArgs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_popAcCompanyEmailSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcCompanyEmailSettingRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcCompanyEmailSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcCompanyEmailSettingRow)
        
        ''' <summary>
        ''' Column references for all fourteen columns. InitClass fills them when the table is built
        ''' from scratch, and InitVars fills them when the columns came from elsewhere: the copy
        ''' constructor plus Merge, deserialization, or Clone. Each typed row property reads one of
        ''' these fields on every access.
        ''' </summary>
        Private columnAcCompanyEmailSettingID As Global.System.Data.DataColumn
        
        Private columnAcCompanyEmailSettingDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnCompanyEmailAddress As Global.System.Data.DataColumn
        
        Private columnCompanyEmailName As Global.System.Data.DataColumn
        
        Private columnOutgoingMailServerSMTP As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' One of two Integer columns, the other being MailServerTimeout. All the remaining columns
        ''' are String.
        ''' </summary>
        Private columnOutgoingMailServerPort As Global.System.Data.DataColumn
        
        Private columnMailServerTimeout As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' One-character String column. InitClass gives it MaxLength 1, as it does
        ''' IsRememberPassword, IsEnableSSL and IsActive.
        ''' </summary>
        Private columnIsEnableAuthentication As Global.System.Data.DataColumn
        
        Private columnLoginUserName As Global.System.Data.DataColumn
        
        Private columnLoginPassword As Global.System.Data.DataColumn
        
        Private columnIsRememberPassword As Global.System.Data.DataColumn
        
        Private columnIsEnableSSL As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone table with all columns and the key. The name is set before InitClass
        ''' so the constraint is created on an already-named table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcCompanyEmailSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when the dataset rebuilds itself from a schema. It copies the
        ''' name, and copies case sensitivity, locale and namespace only where they differ from the
        ''' source's dataset, so matching settings keep inheriting from the owning dataset. The
        ''' source table must belong to a dataset, or reading table.DataSet fails with
        ''' NullReferenceException. No columns are created, so column fields stay Nothing until
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference, so two equal
            ' cultures are treated as the same.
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
        ''' The base constructor restores the columns and rows from the serialized data. InitVars
        ''' then binds the cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields. They are Nothing until InitClass or
        ''' InitVars has run, and the row properties depend on them being set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyEmailSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyEmailSettingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyEmailSettingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyEmailSettingDesc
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
        Public ReadOnly Property CompanyEmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyEmailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyEmailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutgoingMailServerSMTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutgoingMailServerSMTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutgoingMailServerPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutgoingMailServerPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailServerTimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailServerTimeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableAuthenticationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAuthentication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRememberPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRememberPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSSL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can exceed the number of rows in use.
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
        ''' Positional indexer over Rows. The cast holds because NewRowFromBuilder makes every row
        ''' the typed class, and an out-of-range index throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcCompanyEmailSettingRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcCompanyEmailSettingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handlers. Subscribers receive the typed row
        ''' before the change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCompanyEmailSettingRowChanging As Acvw_popAcCompanyEmailSettingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handlers, once the change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCompanyEmailSettingRowChanged As Acvw_popAcCompanyEmailSettingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCompanyEmailSettingRowDeleting As Acvw_popAcCompanyEmailSettingRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after a row has been deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCompanyEmailSettingRowDeleted As Acvw_popAcCompanyEmailSettingRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row already created by this table's NewRow. Because EnforceConstraints is
        ''' true, an ID already present in the table fails the unique key when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcCompanyEmailSettingRow(ByVal row As Acvw_popAcCompanyEmailSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one call. The fourteen values must follow the column order set
        ''' in InitClass, because ItemArray assigns them by position. Port and timeout are Integer
        ''' parameters, so this overload cannot leave them null; call SetOutgoingMailServerPortNull
        ''' or SetMailServerTimeoutNull afterwards. String values longer than a column's MaxLength
        ''' are rejected, for example a 21-character ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcCompanyEmailSettingRow( _
                    ByVal AcCompanyEmailSettingID As String,  _
                    ByVal AcCompanyEmailSettingDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal CompanyEmailAddress As String,  _
                    ByVal CompanyEmailName As String,  _
                    ByVal OutgoingMailServerSMTP As String,  _
                    ByVal OutgoingMailServerPort As Integer,  _
                    ByVal MailServerTimeout As Integer,  _
                    ByVal IsEnableAuthentication As String,  _
                    ByVal LoginUserName As String,  _
                    ByVal LoginPassword As String,  _
                    ByVal IsRememberPassword As String,  _
                    ByVal IsEnableSSL As String,  _
                    ByVal IsActive As String) As Acvw_popAcCompanyEmailSettingRow
            Dim rowAcvw_popAcCompanyEmailSettingRow As Acvw_popAcCompanyEmailSettingRow = CType(Me.NewRow,Acvw_popAcCompanyEmailSettingRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanyEmailSettingID, AcCompanyEmailSettingDesc, AcCompanyID, CompanyEmailAddress, CompanyEmailName, OutgoingMailServerSMTP, OutgoingMailServerPort, MailServerTimeout, IsEnableAuthentication, LoginUserName, LoginPassword, IsRememberPassword, IsEnableSSL, IsActive}
            rowAcvw_popAcCompanyEmailSettingRow.ItemArray = columnValuesArray
            ' The row is added only after every value is set, so constraint and null checks run
            ' once on the complete row.
            Me.Rows.Add(rowAcvw_popAcCompanyEmailSettingRow)
            Return rowAcvw_popAcCompanyEmailSettingRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key. This works because the unique constraint in InitClass is
        ''' flagged as the primary key, and it returns Nothing when no row has that ID. The key
        ''' comparison follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCompanyEmailSettingID(ByVal AcCompanyEmailSettingID As String) As Acvw_popAcCompanyEmailSettingRow
            Return CType(Me.Rows.Find(New Object() {AcCompanyEmailSettingID}),Acvw_popAcCompanyEmailSettingRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into a new instance from CreateInstance.
        ''' InitVars then binds the clone's column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcCompanyEmailSettingDataTable = CType(MyBase.Clone,Acvw_popAcCompanyEmailSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that base operations creating a new table, such as Clone, produce this typed
        ''' class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcCompanyEmailSettingDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A column missing from the collection leaves its field
        ''' Nothing, and the typed row property that reads it then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCompanyEmailSettingID = MyBase.Columns("AcCompanyEmailSettingID")
            Me.columnAcCompanyEmailSettingDesc = MyBase.Columns("AcCompanyEmailSettingDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnCompanyEmailAddress = MyBase.Columns("CompanyEmailAddress")
            Me.columnCompanyEmailName = MyBase.Columns("CompanyEmailName")
            Me.columnOutgoingMailServerSMTP = MyBase.Columns("OutgoingMailServerSMTP")
            Me.columnOutgoingMailServerPort = MyBase.Columns("OutgoingMailServerPort")
            Me.columnMailServerTimeout = MyBase.Columns("MailServerTimeout")
            Me.columnIsEnableAuthentication = MyBase.Columns("IsEnableAuthentication")
            Me.columnLoginUserName = MyBase.Columns("LoginUserName")
            Me.columnLoginPassword = MyBase.Columns("LoginPassword")
            Me.columnIsRememberPassword = MyBase.Columns("IsRememberPassword")
            Me.columnIsEnableSSL = MyBase.Columns("IsEnableSSL")
            Me.columnIsActive = MyBase.Columns("IsActive")
        End Sub
        
        ''' <summary>
        ''' Builds the fourteen columns in the order that AddAcvw_popAcCompanyEmailSettingRow relies
        ''' on for its ItemArray, then the key and the per-column limits. Every column maps as an
        ''' XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanyEmailSettingID = New Global.System.Data.DataColumn("AcCompanyEmailSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyEmailSettingID)
            Me.columnAcCompanyEmailSettingDesc = New Global.System.Data.DataColumn("AcCompanyEmailSettingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyEmailSettingDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnCompanyEmailAddress = New Global.System.Data.DataColumn("CompanyEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEmailAddress)
            Me.columnCompanyEmailName = New Global.System.Data.DataColumn("CompanyEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEmailName)
            Me.columnOutgoingMailServerSMTP = New Global.System.Data.DataColumn("OutgoingMailServerSMTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutgoingMailServerSMTP)
            Me.columnOutgoingMailServerPort = New Global.System.Data.DataColumn("OutgoingMailServerPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutgoingMailServerPort)
            Me.columnMailServerTimeout = New Global.System.Data.DataColumn("MailServerTimeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailServerTimeout)
            Me.columnIsEnableAuthentication = New Global.System.Data.DataColumn("IsEnableAuthentication", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAuthentication)
            Me.columnLoginUserName = New Global.System.Data.DataColumn("LoginUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginUserName)
            Me.columnLoginPassword = New Global.System.Data.DataColumn("LoginPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginPassword)
            Me.columnIsRememberPassword = New Global.System.Data.DataColumn("IsRememberPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRememberPassword)
            Me.columnIsEnableSSL = New Global.System.Data.DataColumn("IsEnableSSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSSL)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            ' The final true argument makes this constraint the table's primary key.
            ' FindByAcCompanyEmailSettingID depends on that, because Rows.Find requires a primary
            ' key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcShelfType", New Global.System.Data.DataColumn() {Me.columnAcCompanyEmailSettingID}, true))
            ' The ID must be present, unique and at most 20 characters long.
            Me.columnAcCompanyEmailSettingID.AllowDBNull = false
            Me.columnAcCompanyEmailSettingID.Unique = true
            Me.columnAcCompanyEmailSettingID.MaxLength = 20
            ' The description and company ID are the other required columns. All remaining columns
            ' accept DBNull, which is why the row class has IsNull and SetNull pairs for them.
            Me.columnAcCompanyEmailSettingDesc.AllowDBNull = false
            Me.columnAcCompanyEmailSettingDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            ' MaxLength applies only to String columns. A value one character over the limit is
            ' rejected when assigned.
            Me.columnCompanyEmailAddress.MaxLength = 100
            Me.columnCompanyEmailName.MaxLength = 100
            Me.columnOutgoingMailServerSMTP.MaxLength = 100
            ' The four flag columns accept a single character, so a two-character value is
            ' rejected.
            Me.columnIsEnableAuthentication.MaxLength = 1
            Me.columnIsRememberPassword.MaxLength = 1
            Me.columnIsEnableSSL.MaxLength = 1
            Me.columnIsActive.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row carrying the table's schema. It is not part of Rows until
        ''' it is passed to AddAcvw_popAcCompanyEmailSettingRow, and until then its values are
        ''' default or DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcCompanyEmailSettingRow() As Acvw_popAcCompanyEmailSettingRow
            Return CType(Me.NewRow,Acvw_popAcCompanyEmailSettingRow)
        End Function
        
        ''' <summary>
        ''' Hook used by NewRow and by row loading. It makes every row in this table an
        ''' Acvw_popAcCompanyEmailSettingRow, which the CType casts elsewhere depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcCompanyEmailSettingRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that arrays of rows it creates use this
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcCompanyEmailSettingRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, then raises the typed event only when a handler is
        ''' attached, so no event-args object is built otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcCompanyEmailSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCompanyEmailSettingRowChanged(Me, New Acvw_popAcCompanyEmailSettingRowChangeEvent(CType(e.Row,Acvw_popAcCompanyEmailSettingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for changes that are about to happen. Typed subscribers are notified after
        ''' the plain DataTable subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcCompanyEmailSettingRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCompanyEmailSettingRowChanging(Me, New Acvw_popAcCompanyEmailSettingRowChangeEvent(CType(e.Row,Acvw_popAcCompanyEmailSettingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after a deletion. The row passed on is in the Deleted state, so reading its
        ''' current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcCompanyEmailSettingRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCompanyEmailSettingRowDeleted(Me, New Acvw_popAcCompanyEmailSettingRowChangeEvent(CType(e.Row,Acvw_popAcCompanyEmailSettingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcCompanyEmailSettingRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCompanyEmailSettingRowDeleting(Me, New Acvw_popAcCompanyEmailSettingRowChangeEvent(CType(e.Row,Acvw_popAcCompanyEmailSettingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change immediately, so no Deleted row
        ''' remains for a later update to send to a data source. Use Delete on the row when the
        ''' removal must be tracked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcCompanyEmailSettingRow(ByVal row As Acvw_popAcCompanyEmailSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the table's XmlSchemaProvider attribute. It describes the table
        ''' as an optional, repeatable wildcard from the XML Schema namespace followed by one
        ''' required diffgram element, and it fixes attributes for the dataset namespace and the
        ''' table type name. The dataset's XSD is then added to the set unless an identical one is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dataset instance supplies both the namespace for the fixed attribute and the
            ' schema that is published.
            Dim ds As ims31480PopAcCompanyEmailSettingDM = New ims31480PopAcCompanyEmailSettingDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema wildcard optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content where a declaration is known and accepts
            ' it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must appear at least once. Its MaxOccurs stays at the default
            ' of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the dataset's namespace, so readers can tell which
            ' dataset schema the table belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_popAcCompanyEmailSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-for-byte duplicate check as GetTypedDataSetSchema, applied to the schema
            ' of a fresh dataset.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' Each registered schema for the target namespace is written into s2 and
                    ' compared with the candidate in s1.
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while bytes match. A mismatch leaves
                            ' s1.Position short of its length, so that candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match means the schema is already registered, so the type is
                            ' returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are released whether the loop returns early or completes.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so the dataset schema is registered for this type's
            ' consumers.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Acvw_popAcCompanyEmailSettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. Every property reads its column through this
        ''' reference, so a row never looks its columns up by name.
        ''' </summary>
        Private tableAcvw_popAcCompanyEmailSetting As Acvw_popAcCompanyEmailSettingDataTable
        
        ''' <summary>
        ''' Reachable only through the table's NewRowFromBuilder. The builder has already attached
        ''' the row to its table, so Me.Table is valid here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcCompanyEmailSetting = CType(Me.Table,Acvw_popAcCompanyEmailSettingDataTable)
        End Sub
        
        ''' <summary>
        ''' A required column, so the getter does not wrap the cast. On a new row whose ID was never
        ''' set, the DBNull value surfaces as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyEmailSettingID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.AcCompanyEmailSettingIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.AcCompanyEmailSettingIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The required description uses the same unwrapped cast. Setting it goes through the row
        ''' indexer, so the value is checked against MaxLength 100.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyEmailSettingDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.AcCompanyEmailSettingDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.AcCompanyEmailSettingDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The required company ID has the same unwrapped cast and MaxLength 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nullable column: a DBNull value makes the cast throw InvalidCastException, which is
        ''' rethrown as StrongTypingException naming the column. Call IsCompanyEmailAddressNull
        ''' first to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyEmailAddress' in table 'Acvw_popAcCompanyEmailSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable pattern as CompanyEmailAddress. Check IsCompanyEmailNameNull before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyEmailName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyEmailName' in table 'Acvw_popAcCompanyEmailSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable pattern. The setter stores the string as given, limited to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutgoingMailServerSMTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerSMTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutgoingMailServerSMTP' in table 'Acvw_popAcCompanyEmailSettin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerSMTPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column: DBNull cannot be cast to Integer, so reading a null port throws
        ''' StrongTypingException. The setter cannot store null, because Nothing passed as an
        ''' Integer becomes 0; use SetOutgoingMailServerPortNull instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutgoingMailServerPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutgoingMailServerPort' in table 'Acvw_popAcCompanyEmailSettin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerPortColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer rules as the port. A value of 0 and a null timeout are different states,
        ''' and IsMailServerTimeoutNull is the only way to tell them apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailServerTimeout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.MailServerTimeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailServerTimeout' in table 'Acvw_popAcCompanyEmailSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.MailServerTimeoutColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable one-character flag. Reads throw StrongTypingException when the value is DBNull,
        ''' and writes longer than one character are rejected by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableAuthentication() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableAuthenticationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableAuthentication' in table 'Acvw_popAcCompanyEmailSettin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableAuthenticationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String column without a MaxLength set, so the column places no limit on its
        ''' length.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.LoginUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginUserName' in table 'Acvw_popAcCompanyEmailSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.LoginUserNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable pattern, and likewise without a MaxLength limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoginPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.LoginPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginPassword' in table 'Acvw_popAcCompanyEmailSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.LoginPasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable one-character flag, read and written the same way as IsEnableAuthentication.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRememberPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.IsRememberPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRememberPassword' in table 'Acvw_popAcCompanyEmailSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.IsRememberPasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable one-character flag using the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableSSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableSSL' in table 'Acvw_popAcCompanyEmailSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableSSLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable one-character flag. Its message fits in one literal, but its behaviour matches
        ''' the other flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCompanyEmailSetting.IsActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'Acvw_popAcCompanyEmailSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCompanyEmailSetting.IsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the current value for DBNull through the cached column. This is the safe test
        ''' before reading the property, which throws on null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailAddressColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull through the row indexer, so the usual change events fire and the
        ''' row's state changes like any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyEmailAddressNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyEmailNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyEmailNameNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.CompanyEmailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutgoingMailServerSMTPNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerSMTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutgoingMailServerSMTPNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerSMTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Integer port. It is the only way to tell an unset port from a stored
        ''' value, because the getter throws on null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutgoingMailServerPortNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerPortColumn)
        End Function
        
        ''' <summary>
        ''' The only way to clear the port, since the Integer setter cannot carry a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutgoingMailServerPortNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.OutgoingMailServerPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMailServerTimeoutNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.MailServerTimeoutColumn)
        End Function
        
        ''' <summary>
        ''' The only way to clear the timeout, for the same reason as the port.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMailServerTimeoutNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.MailServerTimeoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableAuthenticationNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableAuthenticationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableAuthenticationNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableAuthenticationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginUserNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.LoginUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginUserNameNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.LoginUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test used before reading LoginPassword, whose getter throws StrongTypingException
        ''' on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.LoginPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginPasswordNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.LoginPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsRememberPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.IsRememberPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsRememberPasswordNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.IsRememberPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableSSLNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableSSLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableSSLNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.IsEnableSSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for IsActive. The getter throws on DBNull rather than returning a default
        ''' character.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCompanyEmailSetting.IsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsActiveNull()
            Me(Me.tableAcvw_popAcCompanyEmailSetting.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcCompanyEmailSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that triggered the event. It is set once in the constructor and exposed
        ''' read-only.
        ''' </summary>
        Private eventRow As Acvw_popAcCompanyEmailSettingRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's OnRow overrides from the base arguments. The row is already cast to
        ''' the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcCompanyEmailSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row for the handler. During a RowDeleted event it is in the Deleted state, so its
        ''' current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcCompanyEmailSettingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action lets one handler tell additions, changes and deletions apart.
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

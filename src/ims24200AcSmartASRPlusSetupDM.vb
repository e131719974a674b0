' Holds setup records in an in-memory DataSet with one table, AcGSTSGSmartApiSetup, of 25 typed
' columns: 21 strings, two integers and two dates. The outer set creates the table in InitClass
' and caches a reference to it. The table caches one DataColumn field per column, and each typed
' row reads and writes through those cached columns. When the schema is rebuilt by
' deserialization, an XML load, cloning, or removal of a table or relation, InitVars re-points the
' caches at the live objects. Row events are re-raised as typed events, and two shared schema
' providers describe the set and table to XML serialization.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(true), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("ims24200AcSmartASRPlusSetupDM"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class ims24200AcSmartASRPlusSetupDM
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it at construction, and InitVars
    ''' refreshes it by looking the table up by name in Tables. If no table of that name is present,
    ''' the field becomes Nothing.
    ''' </summary>
    Private tableAcGSTSGSmartApiSetup As AcGSTSGSmartApiSetupDataTable

    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass assigns the same value again, and Clone copies the current value to the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    ''' <summary>
    ''' Builds an empty set. InitClass runs between BeginInit and EndInit to create and add the
    ''' typed table. Only after that is SchemaChanged attached to both the Tables and Relations
    ''' collections, so the table added inside InitClass never reaches the handler. Later removals
    ''' of a table or relation do reach it, and they re-bind the cached fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        BeginInit()
        InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        EndInit()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The base is called with False, so it does not build the schema
    ''' itself, and this constructor chooses the path from the payload format. For a binary payload,
    ''' the code only re-binds the cached table field and attaches the handlers, because the tables
    ''' are expected to be present already. Otherwise, the schema string stored under the key
    ''' XmlSchema is applied before the row data is loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path. InitVars(False) refreshes the set's table field but skips the table's own
        ' column re-bind. It returns early, so none of the XML schema handling below runs.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The serialized schema is a single string. It is parsed either into a scratch DataSet
        ' (IncludeSchema mode) or straight into this set (any other mode).
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' IncludeSchema mode parses the schema into a plain DataSet first. The named table is
            ' then wrapped in a new typed table through the Friend copy constructor, which copies
            ' only table-level settings and no columns. If the schema has no table with that name,
            ' no typed table is added, and the cached field ends up Nothing.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcGSTSGSmartApiSetup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGSTSGSmartApiSetupDataTable(ds.Tables("AcGSTSGSmartApiSetup")))
            End If
            ' Set-level settings (name, prefix, namespace, locale, case rule and constraint
            ' checking) are copied one by one from the scratch set before its contents are merged
            ' in. Because EnforceConstraints comes from the payload too, a payload saved with
            ' checks off leaves them off here.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add fills the empty typed table with the scratch
            ' table's columns, and adds any other tables the schema defines. Passing False means
            ' existing values are not preserved over incoming ones.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge because only then does the typed table hold its columns.
            ' Calling it earlier would leave every column field Nothing.
            Me.InitVars()
        Else
            ' Modes other than IncludeSchema read the schema string directly into this set, on top
            ' of the table InitClass has not created on this path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, so incoming values land in
        ' existing columns.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table add and Merge above never call SchemaChanged
        ' during construction.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the single table. It returns the cached field rather than looking the table
    ''' up, so it reflects the last InitVars. After the table is removed from Tables, SchemaChanged
    ''' re-binds the field and this returns Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcGSTSGSmartApiSetup() As AcGSTSGSmartApiSetupDataTable
        Get
            Return Me.tableAcGSTSGSmartApiSetup
        End Get
    End Property

    ''' <summary>
    ''' Override of the mode the base consults when serializing. Clone copies it, so a copy is
    ''' serialized the same way as its source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base collection only to change its designer serialization visibility to Hidden.
    ''' It returns the very same collection object as MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same as Tables: hides Relations from designer serialization while returning the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Base-class hook that rebuilds the typed schema on this instance by running InitClass between
    ''' BeginInit and EndInit. Unlike the public constructor, it does not attach the SchemaChanged
    ''' handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Copies the schema without rows through the base Clone, which yields an instance of this
    ''' typed class, so the CType cast holds. InitVars then re-binds the copy's cached table and
    ''' column fields to the objects the copy actually holds. The serialization mode is carried over
    ''' explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims24200AcSmartASRPlusSetupDM = CType(MyBase.Clone, ims24200AcSmartASRPlusSetupDM)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designer serialization from writing the Tables collection out. The
    ''' typed table is rebuilt by InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise keeps the Relations collection out of designer serialization.
    ''' InitClass creates no relations for this set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Loads the set from an XmlReader during XML serialization. In IncludeSchema mode, the set is
    ''' Reset and the document is read into a scratch DataSet. The typed table is then recreated and
    ''' merged in, as in the deserialization constructor. In any other mode, the reader goes
    ''' straight into the existing schema, and InitVars re-binds the fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this set before the fresh typed table is added below. Without it,
            ' adding a second table with the same name would throw.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch set takes both the inline schema and the rows from the same reader, so
            ' only one pass over the reader is made.
            ds.ReadXml(reader)
            ' As in the deserialization constructor, a typed shell table is added only when the
            ' scratch set contains a table of the expected name. Merge then supplies its columns
            ' and rows.
            If (Not (ds.Tables("AcGSTSGSmartApiSetup")) Is Nothing) Then
                MyBase.Tables.Add(New AcGSTSGSmartApiSetupDataTable(ds.Tables("AcGSTSGSmartApiSetup")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without the scratch step, the existing typed table object is kept. InitVars is still
            ' needed in case ReadXml added or replaced columns.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces the set's current schema as an XmlSchema object model. It writes the schema to a
    ''' MemoryStream, rewinds Position to 0, and parses it back with XmlSchema.Read. Without the
    ''' rewind, the reader would start at the end of the stream and find no content. With no
    ''' validation handler passed, a schema error raises an exception rather than being reported
    ''' through a callback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Default overload: re-binds both the set's table field and that table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Looks the table up by its fixed name. A missing table makes CType yield Nothing. A table of
    ''' that name that is not the typed class makes the cast throw InvalidCastException. With
    ''' initTable False, the table's column fields keep whatever values they had.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcGSTSGSmartApiSetup = CType(MyBase.Tables("AcGSTSGSmartApiSetup"), AcGSTSGSmartApiSetupDataTable)
        If (initTable = True) Then
            ' The Nothing check lets this run after the table has been removed, for example from
            ' SchemaChanged, without failing.
            If (Not (Me.tableAcGSTSGSmartApiSetup) Is Nothing) Then
                Me.tableAcGSTSGSmartApiSetup.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gives the set its fixed identity: its name, a prefix, constraint checking on, and
    ''' IncludeSchema mode. It then creates and adds the typed table. It is called from the public
    ''' constructor and InitializeDerivedDataSet. On a set that already holds a table with this
    ''' name, the Add would throw a duplicate-name error.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims24200AcSmartASRPlusSetupDM"
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcGSTSGSmartApiSetup = New AcGSTSGSmartApiSetupDataTable()
        MyBase.Tables.Add(Me.tableAcGSTSGSmartApiSetup)
    End Sub

    ''' <summary>
    ''' Named after the AcGSTSGSmartApiSetup property, so designer serialization picks it up and
    ''' skips writing that property out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcGSTSGSmartApiSetup() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Acts only on Remove actions. Adding or refreshing a table or relation leaves the cached
    ''' fields untouched. After the typed table is removed, InitVars finds no table by name and sets
    ''' the cached field to Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' whose content is one wildcard element in the set's namespace. It also registers the set's
    ''' full schema in xs, unless xs already holds a byte-identical schema for the same target
    ''' namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the namespace for the wildcard and the full schema to
        ' register. Creating it runs the whole constructor, including InitClass.
        Dim ds As ims24200AcSmartASRPlusSetupDM = New ims24200AcSmartASRPlusSetupDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' GetSchemaSerializable serializes and re-parses the instance's schema, so dsSchema is a
        ' standalone object that can be compared and added to xs.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Duplicate check. The candidate schema is written once to s1. Each schema xs already
        ' holds for that target namespace is written to s2 and compared with it. A full match
        ' returns before xs.Add, so the same schema is never registered twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Only schemas sharing the candidate's target namespace are compared. Schemas for
                ' other namespaces in xs are ignored.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written. Otherwise the
                    ' bytes of earlier schemas would remain in front of the current one and break
                    ' both the length test and the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap precondition for a match, and only then are both
                    ' streams rewound and compared byte by byte. For example, lengths 1200 and
                    ' 1200 go on to the byte loop, while 1200 and 1180 skip straight to the next
                    ' candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Reads a byte from each stream until two differ or s1 is exhausted.
                        ' AndAlso stops reading once s1 is at its end. On a mismatch, both reads
                        ' have already advanced, so if the third bytes differ, s1.Position is 3,
                        ' not its length, and the candidate is rejected.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Position equal to Length means every byte matched, so the schema is
                        ' already registered, and the type is returned without adding anything.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' Runs on every exit from the Try, including the early Return, so both streams are
                ' closed whether or not a match was found.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs holds no schema for the namespace or none matched byte for byte. The
        ' schema is added, and the same complex type is returned as on the match path.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Handler signature shared by the table's four typed row events. The argument carries the
    ''' typed row and the DataRowAction taken from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcGSTSGSmartApiSetupRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGSTSGSmartApiSetupRowChangeEvent)

    ''' <summary>
    ''' Typed table built on TypedTableBase of the row class, so enumerating it yields typed rows
    ''' without casts. It keeps one DataColumn field per column. InitClass fills these fields for a
    ''' newly built table, and InitVars fills them for a table whose columns came from elsewhere,
    ''' such as Merge or deserialization. Every row accessor depends on these fields being current.
    ''' </summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class AcGSTSGSmartApiSetupDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGSTSGSmartApiSetupRow)

        ''' <summary>
        ''' Column fields. Each holds the DataColumn of the same name and is returned by the
        ''' matching Column property, which every row accessor uses. Each is Nothing until InitClass
        ''' or InitVars has run.
        ''' </summary>
        Private columnAcCompanyID As Global.System.Data.DataColumn

        ''' <summary>
        ''' The four box columns and IsEnabledGSTF7 are string columns capped at one character by
        ''' InitClass. The table itself does not restrict which character is stored.
        ''' </summary>
        Private columnIsBox14Eligible As Global.System.Data.DataColumn

        Private columnIsBox15Eligible As Global.System.Data.DataColumn

        Private columnIsBox16Eligible As Global.System.Data.DataColumn

        Private columnIsBox17Eligible As Global.System.Data.DataColumn

        ''' <summary>
        ''' The base URL and the four endpoint columns are strings capped at 200 characters each.
        ''' Nothing here checks that the text is a well-formed URL.
        ''' </summary>
        Private columnSmartGSTBaseUrl As Global.System.Data.DataColumn

        Private columnSmartGSTGetAuthEndpoint As Global.System.Data.DataColumn

        Private columnSmartGSTGetTokenEndpoint As Global.System.Data.DataColumn

        Private columnSmartGSTSubmitF5F8Endpoint As Global.System.Data.DataColumn

        ''' <summary>
        ''' LastGSTPeriod is an Integer column with no range check and no default value. A new row
        ''' therefore holds DBNull here until it is set.
        ''' </summary>
        Private columnLastGSTPeriod As Global.System.Data.DataColumn

        ''' <summary>
        ''' Audit columns: CreateBy and EditBy are strings capped at 20 characters, and CreateDate
        ''' and EditDate hold Date values. None has a default, so the table does not fill any of
        ''' them automatically.
        ''' </summary>
        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnSmartGSTSubmitF7Endpoint As Global.System.Data.DataColumn

        ''' <summary>
        ''' AcCompanyName is capped at 100 characters, and AcSettingID at 80 characters.
        ''' </summary>
        Private columnAcCompanyName As Global.System.Data.DataColumn

        Private columnAcSettingID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Stamp is an Integer column with no default, no auto-increment and no concurrency role
        ''' set in InitClass. Whatever value the caller assigns is stored.
        ''' </summary>
        Private columnStamp As Global.System.Data.DataColumn

        Private columnIsEnabledGSTF7 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The six declarant columns each carry a display caption. Five of them have a
        ''' 100-character cap, while the email column has a caption and no cap.
        ''' </summary>
        Private columnGSTF5_DefaultDeclarationName As Global.System.Data.DataColumn

        Private columnGSTF5_DefaultDeclarationID As Global.System.Data.DataColumn

        Private columnGSTF5_DefaultDeclarationDesgn As Global.System.Data.DataColumn

        Private columnGSTF5_DefaultDeclarationContactPerson As Global.System.Data.DataColumn

        Private columnGSTF5_DefaultDeclarationContact As Global.System.Data.DataColumn

        Private columnGSTF5_DefaultDeclarationEmail As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty table with the fixed name. It builds all 25 columns through InitClass
        ''' between BeginInit and EndInit, which also sets the column fields directly, so no
        ''' InitVars call is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcGSTSGSmartApiSetup"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copy constructor used when a schema has been parsed into a scratch DataSet. It copies
        ''' the name, prefix and minimum capacity. It copies case sensitivity, locale and namespace
        ''' only where the source table differs from its own DataSet, so otherwise those settings
        ''' follow whichever set this table joins. No columns or rows are copied; the callers' Merge
        ''' brings them. The source must belong to a DataSet, or table.DataSet is Nothing and the
        ''' comparisons throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two separate CultureInfo objects for
            ' the same culture count as equal, and no override is made.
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
        ''' Table-level deserialization. The base restores the columns and rows, then InitVars binds
        ''' the column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Column properties return the cached fields without a fresh lookup. After a direct change
        ''' to Columns, they reflect the last InitVars or InitClass, not the current collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsBox14EligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBox14Eligible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsBox15EligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBox15Eligible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsBox16EligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBox16Eligible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsBox17EligibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBox17Eligible
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SmartGSTBaseUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartGSTBaseUrl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SmartGSTGetAuthEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartGSTGetAuthEndpoint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SmartGSTGetTokenEndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartGSTGetTokenEndpoint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SmartGSTSubmitF5F8EndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartGSTSubmitF5F8Endpoint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LastGSTPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastGSTPeriod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SmartGSTSubmitF7EndpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartGSTSubmitF7Endpoint
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSettingID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsEnabledGSTF7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnabledGSTF7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property GSTF5_DefaultDeclarationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_DefaultDeclarationName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property GSTF5_DefaultDeclarationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_DefaultDeclarationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property GSTF5_DefaultDeclarationDesgnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_DefaultDeclarationDesgn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property GSTF5_DefaultDeclarationContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_DefaultDeclarationContactPerson
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property GSTF5_DefaultDeclarationContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_DefaultDeclarationContact
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property GSTF5_DefaultDeclarationEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTF5_DefaultDeclarationEmail
            End Get
        End Property

        ''' <summary>
        ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are still counted
        ''' until their changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows and casts to the typed row. For example, with two rows,
        ''' index 1 returns the second row and index 2 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGSTSGSmartApiSetupRow
            Get
                Return CType(Me.Rows(index), AcGSTSGSmartApiSetupRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, always after the base
        ''' method has raised its untyped counterpart.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcGSTSGSmartApiSetupRowChanging As AcGSTSGSmartApiSetupRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcGSTSGSmartApiSetupRowChanged As AcGSTSGSmartApiSetupRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcGSTSGSmartApiSetupRowDeleting As AcGSTSGSmartApiSetupRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcGSTSGSmartApiSetupRowDeleted As AcGSTSGSmartApiSetupRowChangeEventHandler

        ''' <summary>
        ''' Appends a row made by NewAcGSTSGSmartApiSetupRow. A row that already belongs to a table,
        ''' this one or another, is rejected by Rows.Add with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcGSTSGSmartApiSetupRow(ByVal row As AcGSTSGSmartApiSetupRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from 25 values and adds it. ItemArray assigns by position, so the array
        ''' order must match the column order created in InitClass. Moving a column there without
        ''' moving its value here would store values in the wrong columns. The Integer and Date
        ''' parameters cannot carry DBNull, so those columns always receive a value through this
        ''' overload. A string longer than its column's cap makes the ItemArray assignment throw
        ''' before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcGSTSGSmartApiSetupRow(ByVal AcCompanyID As String, ByVal IsBox14Eligible As String, ByVal IsBox15Eligible As String, ByVal IsBox16Eligible As String, ByVal IsBox17Eligible As String, ByVal SmartGSTBaseUrl As String, ByVal SmartGSTGetAuthEndpoint As String, ByVal SmartGSTGetTokenEndpoint As String, ByVal SmartGSTSubmitF5F8Endpoint As String, ByVal LastGSTPeriod As Integer, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal SmartGSTSubmitF7Endpoint As String, ByVal AcCompanyName As String, ByVal AcSettingID As String, ByVal Stamp As Integer, ByVal IsEnabledGSTF7 As String, ByVal GSTF5_DefaultDeclarationName As String, ByVal GSTF5_DefaultDeclarationID As String, ByVal GSTF5_DefaultDeclarationDesgn As String, ByVal GSTF5_DefaultDeclarationContactPerson As String, ByVal GSTF5_DefaultDeclarationContact As String, ByVal GSTF5_DefaultDeclarationEmail As String) As AcGSTSGSmartApiSetupRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
            Dim rowAcGSTSGSmartApiSetupRow As AcGSTSGSmartApiSetupRow = CType(Me.NewRow, AcGSTSGSmartApiSetupRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanyID, IsBox14Eligible, IsBox15Eligible, IsBox16Eligible, IsBox17Eligible, SmartGSTBaseUrl, SmartGSTGetAuthEndpoint, SmartGSTGetTokenEndpoint, SmartGSTSubmitF5F8Endpoint, LastGSTPeriod, CreateBy, CreateDate, EditBy, EditDate, SmartGSTSubmitF7Endpoint, AcCompanyName, AcSettingID, Stamp, IsEnabledGSTF7, GSTF5_DefaultDeclarationName, GSTF5_DefaultDeclarationID, GSTF5_DefaultDeclarationDesgn, GSTF5_DefaultDeclarationContactPerson, GSTF5_DefaultDeclarationContact, GSTF5_DefaultDeclarationEmail}
            rowAcGSTSGSmartApiSetupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGSTSGSmartApiSetupRow)
            Return rowAcGSTSGSmartApiSetupRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone copies the schema without rows, creating the copy through CreateInstance.
            ' InitVars then binds the copy's column fields to the columns it holds, instead of
            ' leaving fields that may not match them.
            Dim cln As AcGSTSGSmartApiSetupDataTable = CType(MyBase.Clone, AcGSTSGSmartApiSetupDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class instead of a plain
        ''' DataTable. The new instance runs the public constructor and therefore InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGSTSGSmartApiSetupDataTable()
        End Function

        ''' <summary>
        ''' Re-binds every column field by name. Columns returns Nothing for an absent name, so a
        ''' missing column leaves its field Nothing, and the matching row accessor then fails. The
        ''' names here must stay in step with those created in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsBox14Eligible = MyBase.Columns("IsBox14Eligible")
            Me.columnIsBox15Eligible = MyBase.Columns("IsBox15Eligible")
            Me.columnIsBox16Eligible = MyBase.Columns("IsBox16Eligible")
            Me.columnIsBox17Eligible = MyBase.Columns("IsBox17Eligible")
            Me.columnSmartGSTBaseUrl = MyBase.Columns("SmartGSTBaseUrl")
            Me.columnSmartGSTGetAuthEndpoint = MyBase.Columns("SmartGSTGetAuthEndpoint")
            Me.columnSmartGSTGetTokenEndpoint = MyBase.Columns("SmartGSTGetTokenEndpoint")
            Me.columnSmartGSTSubmitF5F8Endpoint = MyBase.Columns("SmartGSTSubmitF5F8Endpoint")
            Me.columnLastGSTPeriod = MyBase.Columns("LastGSTPeriod")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnSmartGSTSubmitF7Endpoint = MyBase.Columns("SmartGSTSubmitF7Endpoint")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcSettingID = MyBase.Columns("AcSettingID")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnIsEnabledGSTF7 = MyBase.Columns("IsEnabledGSTF7")
            Me.columnGSTF5_DefaultDeclarationName = MyBase.Columns("GSTF5_DefaultDeclarationName")
            Me.columnGSTF5_DefaultDeclarationID = MyBase.Columns("GSTF5_DefaultDeclarationID")
            Me.columnGSTF5_DefaultDeclarationDesgn = MyBase.Columns("GSTF5_DefaultDeclarationDesgn")
            Me.columnGSTF5_DefaultDeclarationContactPerson = MyBase.Columns("GSTF5_DefaultDeclarationContactPerson")
            Me.columnGSTF5_DefaultDeclarationContact = MyBase.Columns("GSTF5_DefaultDeclarationContact")
            Me.columnGSTF5_DefaultDeclarationEmail = MyBase.Columns("GSTF5_DefaultDeclarationEmail")
        End Sub

        ''' <summary>
        ''' Creates the 25 columns in a fixed order, then sets length caps and captions. The order
        ''' matters to the ItemArray-based Add overload. Every column allows DBNull and has no
        ''' default. No primary key or unique constraint is defined, so the table accepts several
        ''' rows with the same company ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Each column is created as an element mapping with no expression, so it is stored
            ' data and appears as a child element when the table is written as XML.
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsBox14Eligible = New Global.System.Data.DataColumn("IsBox14Eligible", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBox14Eligible)
            Me.columnIsBox15Eligible = New Global.System.Data.DataColumn("IsBox15Eligible", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBox15Eligible)
            Me.columnIsBox16Eligible = New Global.System.Data.DataColumn("IsBox16Eligible", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBox16Eligible)
            Me.columnIsBox17Eligible = New Global.System.Data.DataColumn("IsBox17Eligible", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBox17Eligible)
            Me.columnSmartGSTBaseUrl = New Global.System.Data.DataColumn("SmartGSTBaseUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartGSTBaseUrl)
            Me.columnSmartGSTGetAuthEndpoint = New Global.System.Data.DataColumn("SmartGSTGetAuthEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartGSTGetAuthEndpoint)
            Me.columnSmartGSTGetTokenEndpoint = New Global.System.Data.DataColumn("SmartGSTGetTokenEndpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartGSTGetTokenEndpoint)
            Me.columnSmartGSTSubmitF5F8Endpoint = New Global.System.Data.DataColumn("SmartGSTSubmitF5F8Endpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartGSTSubmitF5F8Endpoint)
            Me.columnLastGSTPeriod = New Global.System.Data.DataColumn("LastGSTPeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastGSTPeriod)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnSmartGSTSubmitF7Endpoint = New Global.System.Data.DataColumn("SmartGSTSubmitF7Endpoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartGSTSubmitF7Endpoint)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcSettingID = New Global.System.Data.DataColumn("AcSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSettingID)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnIsEnabledGSTF7 = New Global.System.Data.DataColumn("IsEnabledGSTF7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnabledGSTF7)
            Me.columnGSTF5_DefaultDeclarationName = New Global.System.Data.DataColumn("GSTF5_DefaultDeclarationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_DefaultDeclarationName)
            Me.columnGSTF5_DefaultDeclarationID = New Global.System.Data.DataColumn("GSTF5_DefaultDeclarationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_DefaultDeclarationID)
            Me.columnGSTF5_DefaultDeclarationDesgn = New Global.System.Data.DataColumn("GSTF5_DefaultDeclarationDesgn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_DefaultDeclarationDesgn)
            Me.columnGSTF5_DefaultDeclarationContactPerson = New Global.System.Data.DataColumn("GSTF5_DefaultDeclarationContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_DefaultDeclarationContactPerson)
            Me.columnGSTF5_DefaultDeclarationContact = New Global.System.Data.DataColumn("GSTF5_DefaultDeclarationContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_DefaultDeclarationContact)
            Me.columnGSTF5_DefaultDeclarationEmail = New Global.System.Data.DataColumn("GSTF5_DefaultDeclarationEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTF5_DefaultDeclarationEmail)
            ' Caps apply only to string columns: 20 for the company ID and user names, 1 for the
            ' flag columns, 200 for URLs, 100 for the company name and declarant fields, and 80
            ' for the setting ID. Assigning a longer string throws at assignment. The Integer and
            ' Date columns have no cap.
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsBox14Eligible.MaxLength = 1
            Me.columnIsBox15Eligible.MaxLength = 1
            Me.columnIsBox16Eligible.MaxLength = 1
            Me.columnIsBox17Eligible.MaxLength = 1
            Me.columnSmartGSTBaseUrl.MaxLength = 200
            Me.columnSmartGSTGetAuthEndpoint.MaxLength = 200
            Me.columnSmartGSTGetTokenEndpoint.MaxLength = 200
            Me.columnSmartGSTSubmitF5F8Endpoint.MaxLength = 200
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnSmartGSTSubmitF7Endpoint.MaxLength = 200
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcSettingID.MaxLength = 80
            Me.columnIsEnabledGSTF7.MaxLength = 1
            ' Captions supply display text for the declarant columns. They change neither column
            ' names nor storage, so lookups by name in InitVars are unaffected.
            Me.columnGSTF5_DefaultDeclarationName.Caption = "Default GSTF5 Declarant Name"
            Me.columnGSTF5_DefaultDeclarationName.MaxLength = 100
            Me.columnGSTF5_DefaultDeclarationID.Caption = "Default GSTF5 Declarant ID"
            Me.columnGSTF5_DefaultDeclarationID.MaxLength = 100
            Me.columnGSTF5_DefaultDeclarationDesgn.Caption = "Default GSTF5 Declarant Desiganation"
            Me.columnGSTF5_DefaultDeclarationDesgn.MaxLength = 100
            Me.columnGSTF5_DefaultDeclarationContactPerson.Caption = "Default GSTF5 Contact Person"
            Me.columnGSTF5_DefaultDeclarationContactPerson.MaxLength = 100
            Me.columnGSTF5_DefaultDeclarationContact.Caption = "Default GSTF5 Contact Number"
            Me.columnGSTF5_DefaultDeclarationContact.MaxLength = 100
            Me.columnGSTF5_DefaultDeclarationEmail.Caption = "Default GSTF5 Declaration Email"
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It is not in Rows until passed to
        ''' AddAcGSTSGSmartApiSetupRow. Its fields start as DBNull, so reading a typed property
        ''' before setting it throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcGSTSGSmartApiSetupRow() As AcGSTSGSmartApiSetupRow
            Return CType(Me.NewRow, AcGSTSGSmartApiSetupRow)
        End Function

        ''' <summary>
        ''' Base hook through which NewRow and loading code construct rows. Returning the typed row
        ''' here is what lets the CType casts in Item, the Add overload and the event overrides
        ''' succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGSTSGSmartApiSetupRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class this table holds, matching the type NewRowFromBuilder
        ''' returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGSTSGSmartApiSetupRow)
        End Function

        ''' <summary>
        ''' Runs the base method, which raises the untyped RowChanged event, then raises the typed
        ''' event with the row cast to the typed class and the same action. The test on the hidden
        ''' event field avoids building event arguments when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGSTSGSmartApiSetupRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGSTSGSmartApiSetupRowChanged(Me, New AcGSTSGSmartApiSetupRowChangeEvent(CType(e.Row, AcGSTSGSmartApiSetupRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. An exception thrown by a handler propagates out of
        ''' the base, so the change is not applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGSTSGSmartApiSetupRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGSTSGSmartApiSetupRowChanging(Me, New AcGSTSGSmartApiSetupRowChangeEvent(CType(e.Row, AcGSTSGSmartApiSetupRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked Deleted. Reading its typed properties in a handler
        ''' throws, because a deleted row's current values are no longer accessible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGSTSGSmartApiSetupRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGSTSGSmartApiSetupRowDeleted(Me, New AcGSTSGSmartApiSetupRowChangeEvent(CType(e.Row, AcGSTSGSmartApiSetupRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised while the row can still be read, before it is marked Deleted. This is the point
        ''' where handlers can still inspect its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGSTSGSmartApiSetupRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGSTSGSmartApiSetupRowDeleting(Me, New AcGSTSGSmartApiSetupRowChangeEvent(CType(e.Row, AcGSTSGSmartApiSetupRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once. The row leaves Rows
        ''' immediately instead of staying as a pending Deleted row that later change processing
        ''' would see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcGSTSGSmartApiSetupRow(ByVal row As AcGSTSGSmartApiSetupRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table class. The table's content is described as an optional,
        ''' unbounded wildcard in the XML Schema namespace, followed by one required wildcard in the
        ''' DataSet diffgram namespace, both processed laxly. The set's namespace and the table type
        ''' name are recorded as fixed attributes. The full set schema is registered in xs under the
        ''' same byte-comparison rule as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh set instance supplies both the namespace for the fixed attribute and the
            ' schema to register. Creating it also creates a table of this class through
            ' InitClass.
            Dim ds As ims24200AcSmartASRPlusSetupDM = New ims24200AcSmartASRPlusSetupDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the first wildcard optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard sets only MinOccurs 1 and keeps the default MaxOccurs of 1, so
            ' exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes carry the namespace and table type name, so whatever consumes the
            ' schema can tell which set and typed table the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcGSTSGSmartApiSetupDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate test as the set-level provider: a schema in xs with the same target
            ' namespace and identical bytes means nothing is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' All bytes of s1 were consumed with no mismatch, so the registered
                            ' schema is identical and the type is returned without adding.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no identical schema was found. The set schema is added, and the type
            ' built above is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcGSTSGSmartApiSetupRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, captured once in the constructor. Every accessor reads its column
        ''' fields, so a row keeps using the column objects that table held when it re-bound them.
        ''' </summary>
        Private tableAcGSTSGSmartApiSetup As AcGSTSGSmartApiSetupDataTable

        ''' <summary>
        ''' Friend, so rows come only from the table's NewRowFromBuilder. The CType requires the
        ''' builder's table to be this typed class, otherwise it throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGSTSGSmartApiSetup = CType(Me.Table, AcGSTSGSmartApiSetupDataTable)
        End Sub

        ''' <summary>
        ''' The getter reads the current value through the cached column. DBNull cannot be cast to
        ''' String, so the resulting InvalidCastException is rethrown as StrongTypingException with
        ''' the cast error as its inner exception. Call IsAcCompanyIDNull first when the value may
        ''' be missing. The setter is subject to the 20-character cap.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.AcCompanyIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.AcCompanyIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read pattern as AcCompanyID. The column allows one character, so setting a longer
        ''' string throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsBox14Eligible() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.IsBox14EligibleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBox14Eligible' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.IsBox14EligibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsBox15Eligible() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.IsBox15EligibleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBox15Eligible' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.IsBox15EligibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsBox16Eligible() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.IsBox16EligibleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBox16Eligible' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.IsBox16EligibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsBox17Eligible() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.IsBox17EligibleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBox17Eligible' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.IsBox17EligibleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read pattern. The setter accepts up to 200 characters and stores the text as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SmartGSTBaseUrl() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTBaseUrlColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartGSTBaseUrl' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTBaseUrlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SmartGSTGetAuthEndpoint() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetAuthEndpointColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartGSTGetAuthEndpoint' in table 'AcGSTSGSmartApiSetup' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetAuthEndpointColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SmartGSTGetTokenEndpoint() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetTokenEndpointColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartGSTGetTokenEndpoint' in table 'AcGSTSGSmartApiSetup' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetTokenEndpointColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SmartGSTSubmitF5F8Endpoint() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF5F8EndpointColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartGSTSubmitF5F8Endpoint' in table 'AcGSTSGSmartApiSetup' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF5F8EndpointColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer getter. A missing value surfaces as StrongTypingException rather than 0, so
        ''' callers must test IsLastGSTPeriodNull to tell an unset period from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property LastGSTPeriod() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.LastGSTPeriodColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastGSTPeriod' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                ' Assigning through the typed setter always stores a number. Only
                ' SetLastGSTPeriodNull can put DBNull back.
                Me(Me.tableAcGSTSGSmartApiSetup.LastGSTPeriodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.CreateByColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter. DBNull fails the cast and is rethrown as StrongTypingException, so no
        ''' default date is ever returned for a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableAcGSTSGSmartApiSetup.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableAcGSTSGSmartApiSetup.EditDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other endpoint properties, with the same 200-character cap.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SmartGSTSubmitF7Endpoint() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF7EndpointColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartGSTSubmitF7Endpoint' in table 'AcGSTSGSmartApiSetup' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF7EndpointColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.AcCompanyNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyName' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.AcCompanyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcSettingID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.AcSettingIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSettingID' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.AcSettingIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer getter with the same rule as LastGSTPeriod. The value is whatever the caller
        ''' last stored, since the table never changes it itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.StampColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAcGSTSGSmartApiSetup.StampColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' One-character flag like the box columns. The table stores any single character, and
        ''' whoever reads it decides what the character means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnabledGSTF7() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.IsEnabledGSTF7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnabledGSTF7' in table 'AcGSTSGSmartApiSetup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.IsEnabledGSTF7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property GSTF5_DefaultDeclarationName() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_DefaultDeclarationName' in table 'AcGSTSGSmartApiSetup' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property GSTF5_DefaultDeclarationID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_DefaultDeclarationID' in table 'AcGSTSGSmartApiSetup' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property GSTF5_DefaultDeclarationDesgn() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationDesgnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_DefaultDeclarationDesgn' in table 'AcGSTSGSmartApiSetup' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationDesgnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property GSTF5_DefaultDeclarationContactPerson() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactPersonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_DefaultDeclarationContactPerson' in table 'AcGSTSGSmartApi" & _
                            "Setup' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property GSTF5_DefaultDeclarationContact() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_DefaultDeclarationContact' in table 'AcGSTSGSmartApiSetup" & _
                            "' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read pattern. Because this column has no length cap, the setter accepts a string of
        ''' any length.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property GSTF5_DefaultDeclarationEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_DefaultDeclarationEmail' in table 'AcGSTSGSmartApiSetup' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationEmailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the row's current value for DBNull. Use it to guard the getter, which
        ''' throws on DBNull instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcCompanyIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.AcCompanyIDColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull. Afterwards IsAcCompanyIDNull returns True, and the AcCompanyID getter
        ''' throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcCompanyIDNull()
            Me(Me.tableAcGSTSGSmartApiSetup.AcCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsBox14EligibleNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.IsBox14EligibleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsBox14EligibleNull()
            Me(Me.tableAcGSTSGSmartApiSetup.IsBox14EligibleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsBox15EligibleNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.IsBox15EligibleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsBox15EligibleNull()
            Me(Me.tableAcGSTSGSmartApiSetup.IsBox15EligibleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsBox16EligibleNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.IsBox16EligibleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsBox16EligibleNull()
            Me(Me.tableAcGSTSGSmartApiSetup.IsBox16EligibleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsBox17EligibleNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.IsBox17EligibleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsBox17EligibleNull()
            Me(Me.tableAcGSTSGSmartApiSetup.IsBox17EligibleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSmartGSTBaseUrlNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.SmartGSTBaseUrlColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSmartGSTBaseUrlNull()
            Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTBaseUrlColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSmartGSTGetAuthEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetAuthEndpointColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSmartGSTGetAuthEndpointNull()
            Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetAuthEndpointColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSmartGSTGetTokenEndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetTokenEndpointColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSmartGSTGetTokenEndpointNull()
            Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTGetTokenEndpointColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSmartGSTSubmitF5F8EndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF5F8EndpointColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSmartGSTSubmitF5F8EndpointNull()
            Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF5F8EndpointColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The only way to clear this Integer column, since the typed setter and the Add overload
        ''' both take a non-nullable Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLastGSTPeriodNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.LastGSTPeriodColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLastGSTPeriodNull()
            Me(Me.tableAcGSTSGSmartApiSetup.LastGSTPeriodColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGSTSGSmartApiSetup.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.CreateDateColumn)
        End Function

        ''' <summary>
        ''' As with LastGSTPeriod, clearing a Date column needs this method, because the typed
        ''' setter always stores a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGSTSGSmartApiSetup.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            Me(Me.tableAcGSTSGSmartApiSetup.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGSTSGSmartApiSetup.EditDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSmartGSTSubmitF7EndpointNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF7EndpointColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSmartGSTSubmitF7EndpointNull()
            Me(Me.tableAcGSTSGSmartApiSetup.SmartGSTSubmitF7EndpointColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.AcCompanyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcCompanyNameNull()
            Me(Me.tableAcGSTSGSmartApiSetup.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcSettingIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.AcSettingIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcSettingIDNull()
            Me(Me.tableAcGSTSGSmartApiSetup.AcSettingIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStampNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.StampColumn)
        End Function

        ''' <summary>
        ''' Clears Stamp to DBNull. After this call, the Stamp getter throws until a new value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStampNull()
            Me(Me.tableAcGSTSGSmartApiSetup.StampColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsIsEnabledGSTF7Null() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.IsEnabledGSTF7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetIsEnabledGSTF7Null()
            Me(Me.tableAcGSTSGSmartApiSetup.IsEnabledGSTF7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsGSTF5_DefaultDeclarationNameNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetGSTF5_DefaultDeclarationNameNull()
            Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsGSTF5_DefaultDeclarationIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetGSTF5_DefaultDeclarationIDNull()
            Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsGSTF5_DefaultDeclarationDesgnNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationDesgnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetGSTF5_DefaultDeclarationDesgnNull()
            Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationDesgnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsGSTF5_DefaultDeclarationContactPersonNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactPersonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetGSTF5_DefaultDeclarationContactPersonNull()
            Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactPersonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsGSTF5_DefaultDeclarationContactNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetGSTF5_DefaultDeclarationContactNull()
            Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationContactColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsGSTF5_DefaultDeclarationEmailNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationEmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetGSTF5_DefaultDeclarationEmailNull()
            Me(Me.tableAcGSTSGSmartApiSetup.GSTF5_DefaultDeclarationEmailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcGSTSGSmartApiSetupRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and action captured when the event is raised. The row is the live table row
        ''' passed from the base event arguments, not a copy.
        ''' </summary>
        Private eventRow As AcGSTSGSmartApiSetupRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments as given and performs no checks. The table overrides always pass
        ''' the row cast from the base arguments, together with that event's action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcGSTSGSmartApiSetupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the live row, so changes made through it in a handler affect the table directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcGSTSGSmartApiSetupRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction copied from the base event, such as Add, Change or Delete, telling
        ''' handlers what happened to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

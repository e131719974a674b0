' Holds two typed tables, Acvw_popAcCusSalesOrderM and Acvw_popAcCusSalesOrderD, in one DataSet,
' and keeps a typed field for each pointing at whichever instance of that table is currently in
' the Tables collection. The public constructor runs InitClass inside BeginInit/EndInit to create
' and register both tables. The serialization constructor and ReadXmlSerializable rebuild the
' tables from schema text or from binary state, then call InitVars to rebind the typed fields.
' SchemaChanged watches the Tables and Relations collections and rebinds after any removal, so the
' typed properties never hold a table that has left the collection. The nested table class exposes
' each of its columns as a read-only DataColumn property backed by a cached field.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30930PopAcCusSalesOrderMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims30930PopAcCusSalesOrderMDM
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference into MyBase.Tables for the "Acvw_popAcCusSalesOrderM" table. InitClass sets
    ''' it and InitVars reassigns it by name lookup. It is Nothing after a deserialization whose
    ''' schema did not contain that table.
    ''' </summary>
    Private tableAcvw_popAcCusSalesOrderM As Acvw_popAcCusSalesOrderMDataTable

    ''' <summary>
    ''' Typed reference to the "Acvw_popAcCusSalesOrderD" table, kept in step with MyBase.Tables by
    ''' InitVars in the same way as the field above. It can likewise be Nothing after a
    ''' deserialization that lacked the table.
    ''' </summary>
    Private tableAcvw_popAcCusSalesOrderD As Acvw_popAcCusSalesOrderDDataTable

    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema, and InitClass sets the same value again, so a new instance writes its schema
    ''' along with its data unless a caller changes the mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Creates an empty instance that already contains both typed tables, with the typed fields
    ''' bound and the removal watcher attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' InitClass runs between BeginInit and EndInit so the table additions and property
        ' settings happen as one initialization step on the DataSet.
        Me.BeginInit()
        Me.InitClass()
        ' One handler instance is shared by both collections. It is attached after InitClass has
        ' added the tables, and it only reacts to Remove actions, so later removals from either
        ' collection trigger a rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Rebuilds the instance during runtime deserialization. It chooses one of three routes: binary
    ''' state, XML with the schema included, or XML with the schema excluded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument, False, asks the base not to construct the schema itself, which
        ' leaves this constructor to decide how the tables get built.
        MyBase.New(info, context, False)
        ' In the binary case the base has already restored the tables. Only the typed fields need
        ' binding, and InitVars(False) binds them without calling each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The serialized schema is stored as a string under the "XmlSchema" entry and is needed by
        ' both of the remaining routes.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. Each known table is
        ' then wrapped in its typed class, and the rest is merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table name missing from the schema is skipped rather than added empty, so the
            ' matching typed field ends up Nothing after InitVars.
            If (Not (ds.Tables("Acvw_popAcCusSalesOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCusSalesOrderMDataTable(ds.Tables("Acvw_popAcCusSalesOrderM")))
            End If
            If (Not (ds.Tables("Acvw_popAcCusSalesOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCusSalesOrderDDataTable(ds.Tables("Acvw_popAcCusSalesOrderD")))
            End If
            ' Dataset-level settings are copied from the parsed schema so this instance matches
            ' what was serialized, not the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above carry only table-level settings. Merge with
            ' MissingSchemaAction.Add supplies their columns and also brings in any other tables
            ' or relations from the schema.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the typed fields to the tables now in the collection and lets each table
            ' bind its own members.
            Me.InitVars()
        Else
            ' With ExcludeSchema, the schema text is read straight into this instance instead of
            ' going through the typed-table wrapping above.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because the rows need their tables and
        ' columns in place first.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations and MyBase.Relations are the same collection, since the shadowing property
        ' below just returns the base one.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the field as last bound by InitClass or InitVars, without looking the table up by
    ''' name. The result is Nothing if the table is absent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Acvw_popAcCusSalesOrderM() As Acvw_popAcCusSalesOrderMDataTable
        Get
            Return Me.tableAcvw_popAcCusSalesOrderM
        End Get
    End Property

    ''' <summary>
    ''' Same as the property above, for the "Acvw_popAcCusSalesOrderD" table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Acvw_popAcCusSalesOrderD() As Acvw_popAcCusSalesOrderDDataTable
        Get
            Return Me.tableAcvw_popAcCusSalesOrderD
        End Get
    End Property

    ''' <summary>
    ''' Stores the mode in this class's own field rather than in the base. That is why Clone copies
    ''' it across explicitly.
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
    ''' Returns the base collection unchanged. It is hidden from designer serialization because
    ''' InitClass recreates the tables.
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
    ''' Returns the base relation collection unchanged and hides it from designer serialization. No
    ''' relations are created by this class.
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
    ''' Builds the two standard tables the same way the public constructor does. It does not attach
    ''' the SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims30930PopAcCusSalesOrderMDM = CType(MyBase.Clone, ims30930PopAcCusSalesOrderMDM)
        ' Rebinds the copy's typed fields by name to the copy's own tables, so its properties do
        ' not refer to tables belonging to this instance.
        cln.InitVars()
        ' The mode lives in a field of this class, so the base clone does not carry it over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designers from writing out the Tables collection, since InitClass
    ''' rebuilds it on construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False stops designers from persisting the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads the DataSet from XML when it is used through XML serialization. It follows the same
    ''' two schema modes as the serialization constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' With IncludeSchema, the XML carries its own schema. Reset removes the existing tables
        ' first, because adding a second table under the same name would raise a duplicate-name
        ' error.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on a plain DataSet takes in both the inline schema and the rows.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Acvw_popAcCusSalesOrderM")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCusSalesOrderMDataTable(ds.Tables("Acvw_popAcCusSalesOrderM")))
            End If
            If (Not (ds.Tables("Acvw_popAcCusSalesOrderD")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCusSalesOrderDDataTable(ds.Tables("Acvw_popAcCusSalesOrderD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge supplies the columns and rows of the wrapped typed tables, plus any extra
            ' tables from the XML.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an inline schema, the existing typed tables are kept and the XML rows are
            ' read into them. InitVars then refreshes the bindings.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object by writing it to memory and parsing it
    ''' back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required, because after writing, the stream position sits at the end and
        ' the reader would find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Shorthand that rebinds the typed fields and also lets each table bind its own members.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Looks each table up by name in MyBase.Tables. A missing name gives Nothing, and a table of
    ''' another type under that name fails the CType cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcvw_popAcCusSalesOrderM = CType(MyBase.Tables("Acvw_popAcCusSalesOrderM"), Acvw_popAcCusSalesOrderMDataTable)
        ' When initTable is True, each table found also gets its own InitVars call. Binary
        ' deserialization passes False because the tables are already intact.
        If (initTable = True) Then
            If (Not (Me.tableAcvw_popAcCusSalesOrderM) Is Nothing) Then
                Me.tableAcvw_popAcCusSalesOrderM.InitVars()
            End If
        End If
        Me.tableAcvw_popAcCusSalesOrderD = CType(MyBase.Tables("Acvw_popAcCusSalesOrderD"), Acvw_popAcCusSalesOrderDDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcvw_popAcCusSalesOrderD) Is Nothing) Then
                Me.tableAcvw_popAcCusSalesOrderD.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset defaults and creates both typed tables. Constraints are enforced, and the
    ''' schema is included when serializing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims30930PopAcCusSalesOrderMDM"
        ' The prefix is set to the empty string, so the dataset's XML is written without a
        ' namespace prefix.
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcCusSalesOrderM = New Acvw_popAcCusSalesOrderMDataTable()
        ' Each table is added right after it is created, so the field and the collection entry are
        ' the same object.
        MyBase.Tables.Add(Me.tableAcvw_popAcCusSalesOrderM)
        Me.tableAcvw_popAcCusSalesOrderD = New Acvw_popAcCusSalesOrderDDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcCusSalesOrderD)
    End Sub

    ''' <summary>
    ''' Returning False keeps designers from persisting this table property separately; the table
    ''' comes from InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcvw_popAcCusSalesOrderM() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as above, for the "Acvw_popAcCusSalesOrderD" table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcvw_popAcCusSalesOrderD() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals matter here. Add and Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Example: after Tables.Remove("Acvw_popAcCusSalesOrderD"), InitVars finds no such table
        ' and the property returns Nothing instead of the detached table.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Named by XmlSchemaProviderAttribute on the class. It returns a complex type holding a single
    ''' any-element in this dataset's namespace, and registers the full schema in xs unless an
    ''' identical one is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only so that its namespace and schema can be read.
        Dim ds As ims30930PopAcCusSalesOrderMDM = New ims30930PopAcCusSalesOrderMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas already registered under the same target namespace are compared. With none
        ' there, the schema is simply added below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is cleared on each pass so that it holds just the candidate schema
                    ' currently being compared.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte lengths cannot be identical, so the byte-by-byte
                    ' comparison only runs on an exact length match.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Advances both streams while their bytes agree. It stops at the end of s1
                        ' or at the first mismatch. Example: with a difference at the third byte,
                        ' s1.Position stops at 3, short of the length.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 means every byte matched, so the type is returned
                        ' without adding the same schema a second time.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' on a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' No identical schema was found, so this dataset's schema is added before the type is
        ' returned.
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Acvw_popAcCusSalesOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcCusSalesOrderMRow)

        ''' <summary>
        ''' Creates the "Acvw_popAcCusSalesOrderM" table with its fixed name, running InitClass
        ''' between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Acvw_popAcCusSalesOrderM"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Wraps a table parsed from a schema by copying only table-level settings, not columns or
        ''' rows; those arrive later through Merge. The source table must belong to a DataSet,
        ''' because its settings are read from table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only where the source table differs
            ' from its dataset. Otherwise this table keeps following the dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal and no override is set.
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
        ''' The base restores the table from serialized state, and InitVars then binds this table's
        ''' cached members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns a cached field rather than searching the Columns collection
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property

        ''' <summary>
        ''' Gives direct access to the DataColumn object for AcCusSalesOrderMID, for example to pass
        ''' it where a column reference is needed rather than its name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCusSalesOrderMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusSalesOrderMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcTermIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTermID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcSalesmanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanID
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnDocumentItemGrossTotal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGrossTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentItemDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemDiscountTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentItemTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDiscountType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDiscountAmount
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnDocumentNetAmount. Like the other column
        ''' properties, it reflects whatever that field currently holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNetAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentCentBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentCentBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentFinalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentFinalAmount
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnAcCurrencyID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCurrencyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnDocumentLocalItemTotalPrice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentLocalItemTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentLocalDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalDiscountAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentLocalNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalNetAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentLocalCentBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalCentBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentLocalFinalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalFinalAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RefDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnExtraRemark1. The properties for ExtraRemark2 to
        ''' ExtraRemark4 below follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnIsCancel.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IsCancelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCancel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentYourReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentYourReference
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ShipToRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToRemark
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataColumn held in columnShipToShipVia.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ShipToShipViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToShipVia
            End Get
        End Property

    End Class

End Class

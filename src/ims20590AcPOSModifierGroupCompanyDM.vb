' Holds two DataTables, AcPOSModifierGroupCompany and AcPOSModifierGroupCompanyItem, in one
' DataSet subclass, with nested typed table, row and event-argument classes. Both tables carry
' AcCompanyID and AcPOSModifierGroupID, but no DataRelation joins them. Construction fills the
' cached table and column fields directly through InitClass. Clone, XML reading and
' deserialization (except under ExcludeSchema) refresh those fields through InitVars, which finds
' tables and columns by name. Typed row properties reach their values through the cached column
' fields, so a schema change not followed by InitVars leaves rows pointing at columns that are
' gone.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20590AcPOSModifierGroupCompanyDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims20590AcPOSModifierGroupCompanyDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the member of MyBase.Tables named AcPOSModifierGroupCompany. InitClass sets
    ''' it when the table is created, and InitVars re-reads it by name. It is Nothing whenever no
    ''' table of that name is present, for instance after deserializing a schema without it, so the
    ''' AcPOSModifierGroupCompany property can then return Nothing.
    ''' </summary>
    Private tableAcPOSModifierGroupCompany As AcPOSModifierGroupCompanyDataTable
    
    ''' <summary>
    ''' Same role for the AcPOSModifierGroupCompanyItem table: set by InitClass, refreshed by
    ''' InitVars, and Nothing when the current schema holds no table of that name.
    ''' </summary>
    Private tableAcPOSModifierGroupCompanyItem As AcPOSModifierGroupCompanyItemDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns IncludeSchema again, and Clone copies it to the new
    ''' instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty instance. InitClass creates both tables inside a BeginInit/EndInit bracket.
    ''' SchemaChanged is then hooked to the table and relation collections, so removing a table
    ''' clears its cached field instead of leaving it pointing at a table this DataSet no longer
    ''' holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. SchemaChanged ignores every action except Remove,
        ' so adding tables or relations later does not refresh the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. The base call passes False for its schema-construction flag.
    ''' The body then takes one of three paths: binary data, a serialized schema under
    ''' IncludeSchema, or any other schema mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: the tables are expected to be in MyBase.Tables already, so only the
        ' DataSet-level table fields are rebound. InitVars(False) leaves each table's own column
        ' fields alone. The handlers are attached here because the early Return skips the wiring
        ' at the end of the constructor.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as XML text under the XmlSchema key, and both remaining branches
        ' parse it from this string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema path. The schema is read into a scratch DataSet, and each known table
        ' becomes a typed shell made with the Friend DataTable constructor. DataSet-wide settings
        ' are copied, then Merge with MissingSchemaAction.Add pours the columns into those shells.
        ' The shell constructor copies no columns, so without the Merge, InitVars would cache
        ' Nothing in every column field.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table absent from the serialized schema is skipped, which leaves its cached field
            ' Nothing after InitVars.
            If (Not (ds.Tables("AcPOSModifierGroupCompany")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSModifierGroupCompanyDataTable(ds.Tables("AcPOSModifierGroupCompany")))
            End If
            If (Not (ds.Tables("AcPOSModifierGroupCompanyItem")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSModifierGroupCompanyItemDataTable(ds.Tables("AcPOSModifierGroupCompanyItem")))
            End If
            ' The name, prefix, namespace, locale, case rule and constraint flag come from the
            ' serialized schema, not from InitClass, which this path never calls.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' False keeps changes from being preserved. Any table in the schema other than the two
            ' typed ones is added here as a plain DataTable, since MissingSchemaAction.Add creates
            ' whatever this DataSet lacks.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the table and column fields now that Merge has created the columns.
            Me.InitVars
        Else
            ' Any other mode reads the schema text straight into this instance. This branch builds
            ' no typed shells and makes no InitVars call.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after the schema is in place, since rows need their columns to
        ' exist.
        Me.GetSerializationData(info, context)
        ' The handler is attached last on the non-binary paths, so the Tables.Add calls above
        ' never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the AcPOSModifierGroupCompany table through the cached field. The table is
    ''' not looked up again on each call, so this reflects the last InitClass or InitVars run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSModifierGroupCompany() As AcPOSModifierGroupCompanyDataTable
        Get
            Return Me.tableAcPOSModifierGroupCompany
        End Get
    End Property
    
    ''' <summary>
    ''' Same cached-field access for AcPOSModifierGroupCompanyItem. Callers should expect Nothing
    ''' when the loaded schema lacked that table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPOSModifierGroupCompanyItem() As AcPOSModifierGroupCompanyItemDataTable
        Get
            Return Me.tableAcPOSModifierGroupCompanyItem
        End Get
    End Property
    
    ''' <summary>
    ''' Reads and writes only the local field. The deserialization constructor chooses its branch
    ''' from the mode stored in the serialized data, not from this property.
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
    ''' Shadows the base property only to change designer attributes. It returns the same
    ''' collection, so removing a table through it still reaches the SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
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
    
    ''' <summary>
    ''' Override the DataSet base calls when it needs the derived schema built. It repeats the
    ''' constructor's initialization but does not hook SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone produces an instance of this type holding copies of the table structure.
    ''' InitVars then points the clone's fields at its own tables, because fields set while the
    ''' clone was being constructed need not refer to the tables it finally holds.
    ''' SchemaSerializationMode lives in a private field, so it is copied by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims20590AcPOSModifierGroupCompanyDM = CType(MyBase.Clone,ims20590AcPOSModifierGroupCompanyDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing the Tables collection. The
    ''' two typed table properties are excluded the same way further down.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same for Relations; InitClass defines no relations for this DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' IXmlSerializable read path. Under IncludeSchema the reader carries both schema and rows.
    ''' Reset empties this instance, and ds.ReadXml loads schema and rows into a scratch DataSet.
    ''' Typed shells then replace the known tables, Merge copies columns and rows across, and
    ''' InitVars rebinds the fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables, so the cached fields are stale until the InitVars
            ' call at the end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcPOSModifierGroupCompany")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSModifierGroupCompanyDataTable(ds.Tables("AcPOSModifierGroupCompany")))
            End If
            If (Not (ds.Tables("AcPOSModifierGroupCompanyItem")) Is Nothing) Then
                MyBase.Tables.Add(New AcPOSModifierGroupCompanyItemDataTable(ds.Tables("AcPOSModifierGroupCompanyItem")))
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
            ' Any other mode reads the XML into the tables this instance already has. InitVars
            ' then refreshes the fields in case ReadXml changed the table set.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces an XmlSchema object by writing this DataSet's schema into memory and parsing it
    ''' back. Both schema-provider functions use the result to compare against, and add to, an
    ''' XmlSchemaSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing; without this the reader would start at the end and
        ' find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default overload: refreshes the table fields and also each table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks each table up by name and casts it to the typed class. A missing name gives Nothing,
    ''' while a same-named table that is not the typed class makes CType throw InvalidCastException.
    ''' With initTable True, each found table's own InitVars also re-reads its column fields; the
    ''' binary deserialization path passes False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcPOSModifierGroupCompany = CType(MyBase.Tables("AcPOSModifierGroupCompany"),AcPOSModifierGroupCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSModifierGroupCompany) Is Nothing) Then
                Me.tableAcPOSModifierGroupCompany.InitVars
            End If
        End If
        Me.tableAcPOSModifierGroupCompanyItem = CType(MyBase.Tables("AcPOSModifierGroupCompanyItem"),AcPOSModifierGroupCompanyItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPOSModifierGroupCompanyItem) Is Nothing) Then
                Me.tableAcPOSModifierGroupCompanyItem.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema. It names the DataSet and turns on constraint enforcement, so the
    ''' primary-key unique constraints are checked. It then creates both typed tables, whose
    ''' constructors add their columns. No relation between the two tables is declared.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20590AcPOSModifierGroupCompanyDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcPOSModifierGroupCompany = New AcPOSModifierGroupCompanyDataTable()
        MyBase.Tables.Add(Me.tableAcPOSModifierGroupCompany)
        Me.tableAcPOSModifierGroupCompanyItem = New AcPOSModifierGroupCompanyItemDataTable()
        MyBase.Tables.Add(Me.tableAcPOSModifierGroupCompanyItem)
    End Sub
    
    ''' <summary>
    ''' Keeps designer serialization from writing this table's contents. With the item-table
    ''' counterpart below, the designer persists neither table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSModifierGroupCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPOSModifierGroupCompanyItem() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only a Remove re-runs InitVars, which sets the removed table's field to Nothing. An Add is
    ''' ignored, so a table added later under one of the two names stays unbound until something
    ''' else calls InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSchemaProvider hook named by the class attribute. It returns a complex type that accepts
    ''' any element in this DataSet's namespace. It also makes sure the DataSet's own schema is in
    ''' xs, adding it unless a schema with byte-identical text is already there. A fresh instance is
    ''' built only to supply that namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims20590AcPOSModifierGroupCompanyDM = New ims20590AcPOSModifierGroupCompanyDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The target namespace decides which existing schemas are candidates. If xs holds none for
        ' it, the schema is added straight away.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this DataSet's serialized schema, written once; s2 is reused for each
                ' candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write stops a shorter candidate from being
                    ' compared against leftover bytes from the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths already mean the texts differ, so the byte loop runs only
                    ' when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the first differing byte or at
                        ' the end of s1. Example: two 500-byte texts that first differ at byte
                        ' index 12 leave s1.Position at 13, so the check below fails and the next
                        ' candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end means every byte matched. The existing schema is reused
                        ' and xs is left unchanged, avoiding a second copy for the same namespace.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early Return as well as at the end of the loop, so both memory
                ' streams are closed on every exit from the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace, or when none matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events of AcPOSModifierGroupCompanyDataTable. The
    ''' argument carries the typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPOSModifierGroupCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPOSModifierGroupCompanyRowChangeEvent)
    
    ''' <summary>
    ''' Same signature for the typed row events of AcPOSModifierGroupCompanyItemDataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPOSModifierGroupCompanyItemRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPOSModifierGroupCompanyItemRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcPOSModifierGroupCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSModifierGroupCompanyRow)
        
        ''' <summary>
        ''' Cached column handles for the AcPOSModifierGroupCompany table, which holds one row per
        ''' AcPOSModifierGroupCompanyID. The required columns are the company and group IDs,
        ''' AcCompanyName, AcPOSModifierGroupDesc and Stamp; the create and edit columns are
        ''' optional. InitClass creates these columns and InitVars re-reads them by name. Each typed
        ''' row property indexes its row through one of these fields.
        ''' </summary>
        Private columnAcPOSModifierGroupCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcPOSModifierGroupID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcPOSModifierGroupDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table under the name the DataSet's InitVars looks up, then adds the fixed
        ''' columns and key inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPOSModifierGroupCompany"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Shell constructor used when rebuilding from a schema. It copies the name, prefix and
        ''' MinimumCapacity. CaseSensitive, Locale and Namespace are copied only when the source
        ''' table differs from its own DataSet, so values the source merely inherited stay inherited
        ''' here. No columns, rows or constraints are copied; callers add them through Merge. The
        ''' source table must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. For example, a table using fr-FR inside a DataSet
            ' using en-US gets fr-FR set explicitly, while matching names leave Locale inherited.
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
        ''' Serialization constructor for a single table: the base restores the table, then InitVars
        ''' re-reads the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return cached fields without looking the column up again. Each is
        ''' Nothing for a column the loaded schema lacks, and any row property that uses such a
        ''' column then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPOSModifierGroupCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPOSModifierGroupCompanyID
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
        Public ReadOnly Property AcPOSModifierGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPOSModifierGroupID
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPOSModifierGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPOSModifierGroupDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count, which includes rows marked Deleted until their changes are accepted.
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
        ''' Casts the row at the given position. An index outside 0 to Count - 1 throws from the
        ''' Rows indexer; with 3 rows, the valid indexes are 0, 1 and 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPOSModifierGroupCompanyRow
            Get
                Return CType(Me.Rows(index),AcPOSModifierGroupCompanyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. The On
        ''' overrides below raise them after the base handling has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyRowChanging As AcPOSModifierGroupCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyRowChanged As AcPOSModifierGroupCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyRowDeleting As AcPOSModifierGroupCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyRowDeleted As AcPOSModifierGroupCompanyRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewAcPOSModifierGroupCompanyRow. While constraints are enforced, a
        ''' duplicate AcPOSModifierGroupCompanyID breaks PK_AcPOSModifierGroupCompany. A row that
        ''' already belongs to a table cannot be added again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPOSModifierGroupCompanyRow(ByVal row As AcPOSModifierGroupCompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from values placed by position. The array order must match the order in
        ''' which InitClass adds columns; if either is reordered, values land in the wrong columns
        ''' or fail type conversion. For example, G-1 passed first is stored in
        ''' AcPOSModifierGroupCompanyID, and the tenth value goes to AcPOSModifierGroupDesc. A
        ''' string over its MaxLength, such as a 41-character ID, fails before the row is added.
        ''' CreateDate and EditDate are Date parameters, so rows made here always carry dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPOSModifierGroupCompanyRow(ByVal AcPOSModifierGroupCompanyID As String, ByVal AcCompanyID As String, ByVal AcPOSModifierGroupID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyName As String, ByVal AcPOSModifierGroupDesc As String) As AcPOSModifierGroupCompanyRow
            Dim rowAcPOSModifierGroupCompanyRow As AcPOSModifierGroupCompanyRow = CType(Me.NewRow,AcPOSModifierGroupCompanyRow)
            Dim columnValuesArray() As Object = New Object() {AcPOSModifierGroupCompanyID, AcCompanyID, AcPOSModifierGroupID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, AcPOSModifierGroupDesc}
            rowAcPOSModifierGroupCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPOSModifierGroupCompanyRow)
            Return rowAcPOSModifierGroupCompanyRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key InitClass declared on
        ''' AcPOSModifierGroupCompanyID, and returns Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPOSModifierGroupCompanyID(ByVal AcPOSModifierGroupCompanyID As String) As AcPOSModifierGroupCompanyRow
            Return CType(Me.Rows.Find(New Object() {AcPOSModifierGroupCompanyID}),AcPOSModifierGroupCompanyRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into a new instance made by CreateInstance. InitVars
        ''' then binds the clone's column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPOSModifierGroupCompanyDataTable = CType(MyBase.Clone,AcPOSModifierGroupCompanyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a typed empty table to fill when cloning or copying, so the copy is
        ''' this class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPOSModifierGroupCompanyDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads each column field by name from the current column collection. A missing name
        ''' leaves that field Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPOSModifierGroupCompanyID = MyBase.Columns("AcPOSModifierGroupCompanyID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcPOSModifierGroupID = MyBase.Columns("AcPOSModifierGroupID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcPOSModifierGroupDesc = MyBase.Columns("AcPOSModifierGroupDesc")
        End Sub
        
        ''' <summary>
        ''' Defines the ten columns in the order that the value-array overload of
        ''' AddAcPOSModifierGroupCompanyRow depends on. It then sets the primary key and the
        ''' per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPOSModifierGroupCompanyID = New Global.System.Data.DataColumn("AcPOSModifierGroupCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPOSModifierGroupCompanyID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcPOSModifierGroupID = New Global.System.Data.DataColumn("AcPOSModifierGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPOSModifierGroupID)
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
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcPOSModifierGroupDesc = New Global.System.Data.DataColumn("AcPOSModifierGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPOSModifierGroupDesc)
            ' The True argument makes this unique constraint the table's primary key.
            ' FindByAcPOSModifierGroupCompanyID relies on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPOSModifierGroupCompany", New Global.System.Data.DataColumn() {Me.columnAcPOSModifierGroupCompanyID}, true))
            ' Required columns: the ID (up to 40 characters), AcCompanyID (20),
            ' AcPOSModifierGroupID (50), Stamp, AcCompanyName (100) and AcPOSModifierGroupDesc
            ' (100). The create and edit columns keep the default AllowDBNull, which is why only
            ' they have IsNull and SetNull helpers in the row class.
            Me.columnAcPOSModifierGroupCompanyID.AllowDBNull = false
            Me.columnAcPOSModifierGroupCompanyID.Unique = true
            Me.columnAcPOSModifierGroupCompanyID.Caption = ""
            Me.columnAcPOSModifierGroupCompanyID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = ""
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcPOSModifierGroupID.AllowDBNull = false
            Me.columnAcPOSModifierGroupID.Caption = ""
            Me.columnAcPOSModifierGroupID.MaxLength = 50
            Me.columnCreateBy.Caption = ""
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = ""
            Me.columnEditBy.Caption = ""
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = ""
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = ""
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcPOSModifierGroupDesc.AllowDBNull = false
            Me.columnAcPOSModifierGroupDesc.Caption = ""
            Me.columnAcPOSModifierGroupDesc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in the table until passed to
        ''' AddAcPOSModifierGroupCompanyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPOSModifierGroupCompanyRow() As AcPOSModifierGroupCompanyRow
            Return CType(Me.NewRow,AcPOSModifierGroupCompanyRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow build typed rows; every CType to AcPOSModifierGroupCompanyRow in this class
        ''' depends on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPOSModifierGroupCompanyRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type this table uses, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPOSModifierGroupCompanyRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so plain DataTable.RowChanged subscribers are notified before
        ''' the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Tests the hidden delegate field VB creates for the event, so no event-argument
            ' object is built when nobody listens.
            If (Not (Me.AcPOSModifierGroupCompanyRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyRowChanged(Me, New AcPOSModifierGroupCompanyRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order for RowChanging: base first, then the typed event wrapping the cast e.Row and
        ''' e.Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPOSModifierGroupCompanyRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyRowChanging(Me, New AcPOSModifierGroupCompanyRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPOSModifierGroupCompanyRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyRowDeleted(Me, New AcPOSModifierGroupCompanyRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The deletion callbacks above and here follow the same pattern. The typed argument holds
        ''' e.Row cast to the typed row, that is, the row being deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPOSModifierGroupCompanyRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyRowDeleting(Me, New AcPOSModifierGroupCompanyRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, rather than marking it Deleted as
        ''' the row's Delete method does. The removal therefore leaves no pending change behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPOSModifierGroupCompanyRow(ByVal row As AcPOSModifierGroupCompanyRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProvider hook for this table on its own. The returned type allows any number of
        ''' XML Schema elements followed by a required diffgram element, and it fixes the namespace
        ''' and tableTypeName attributes. The whole DataSet schema is then added to xs, using the
        ''' same byte-comparison check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20590AcPOSModifierGroupCompanyDM = New ims20590AcPOSModifierGroupCompanyDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model writes an unbounded MaxOccurs, so
            ' the inline schema part may repeat.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with the default MaxOccurs of 1, requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes carry fixed values: the DataSet namespace and the typed table class
            ' name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcPOSModifierGroupCompanyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Comes from a new DataSet instance, so it describes both tables, not just this one.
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcPOSModifierGroupCompanyItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSModifierGroupCompanyItemRow)
        
        ''' <summary>
        ''' Cached column handles for the AcPOSModifierGroupCompanyItem table: fifteen columns keyed
        ''' by AcPOSModifierGroupCompanyItemID. Besides the shared company and group IDs and the
        ''' audit columns, it stores StockBarcode, the one-character ModifierItemIsStock and
        ''' IsUseStockPOSPrice, ModifierItemDesc, a Decimal ModifierItemPrice, and optional
        ''' AcStockID and AcStockUOMID.
        ''' </summary>
        Private columnAcPOSModifierGroupCompanyItemID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcPOSModifierGroupID As Global.System.Data.DataColumn
        
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        Private columnModifierItemIsStock As Global.System.Data.DataColumn
        
        Private columnModifierItemDesc As Global.System.Data.DataColumn
        
        Private columnModifierItemPrice As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnIsUseStockPOSPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table under the name the DataSet's InitVars looks up, then adds its columns
        ''' and key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPOSModifierGroupCompanyItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Shell constructor with the same rule as the other table's: only differing case, locale
        ''' and namespace settings are copied. It copies no columns, which Merge supplies
        ''' afterwards.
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
        ''' Rebinds the column fields after the base restores the serialized table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached key column. Like every accessor here, it is Nothing if the loaded
        ''' schema has no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPOSModifierGroupCompanyItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPOSModifierGroupCompanyItemID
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
        Public ReadOnly Property AcPOSModifierGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPOSModifierGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifierItemIsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifierItemIsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifierItemDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifierItemDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifierItemPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifierItemPrice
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
        Public ReadOnly Property IsUseStockPOSPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUseStockPOSPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted, since it reads Rows.Count.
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
        ''' Position-based typed access; an out-of-range index throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPOSModifierGroupCompanyItemRow
            Get
                Return CType(Me.Rows(index),AcPOSModifierGroupCompanyItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the On overrides below, and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyItemRowChanging As AcPOSModifierGroupCompanyItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyItemRowChanged As AcPOSModifierGroupCompanyItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyItemRowDeleting As AcPOSModifierGroupCompanyItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPOSModifierGroupCompanyItemRowDeleted As AcPOSModifierGroupCompanyItemRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing typed row. While constraints are enforced, a duplicate
        ''' AcPOSModifierGroupCompanyItemID breaks PK_AcPOSModifierGroupCompanyItem.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPOSModifierGroupCompanyItemRow(ByVal row As AcPOSModifierGroupCompanyItemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The positional array follows InitClass column order: index 6 is ModifierItemPrice as a
        ''' Decimal and index 11 is Stamp. ModifierItemIsStock and IsUseStockPOSPrice allow one
        ''' character, so a two-character value such as YN fails MaxLength 1. CreateDate and
        ''' EditDate are Date parameters, so rows made here always carry dates. SetCreateDateNull or
        ''' SetEditDateNull can clear them afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPOSModifierGroupCompanyItemRow(ByVal AcPOSModifierGroupCompanyItemID As String, ByVal AcCompanyID As String, ByVal AcPOSModifierGroupID As String, ByVal StockBarcode As String, ByVal ModifierItemIsStock As String, ByVal ModifierItemDesc As String, ByVal ModifierItemPrice As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal IsUseStockPOSPrice As String) As AcPOSModifierGroupCompanyItemRow
            Dim rowAcPOSModifierGroupCompanyItemRow As AcPOSModifierGroupCompanyItemRow = CType(Me.NewRow,AcPOSModifierGroupCompanyItemRow)
            Dim columnValuesArray() As Object = New Object() {AcPOSModifierGroupCompanyItemID, AcCompanyID, AcPOSModifierGroupID, StockBarcode, ModifierItemIsStock, ModifierItemDesc, ModifierItemPrice, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcStockID, AcStockUOMID, IsUseStockPOSPrice}
            rowAcPOSModifierGroupCompanyItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPOSModifierGroupCompanyItemRow)
            Return rowAcPOSModifierGroupCompanyItemRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key on AcPOSModifierGroupCompanyItemID, and returns Nothing when no row
        ''' matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPOSModifierGroupCompanyItemID(ByVal AcPOSModifierGroupCompanyItemID As String) As AcPOSModifierGroupCompanyItemRow
            Return CType(Me.Rows.Find(New Object() {AcPOSModifierGroupCompanyItemID}),AcPOSModifierGroupCompanyItemRow)
        End Function
        
        ''' <summary>
        ''' Rebinds the clone's column fields after the base copies the structure into a
        ''' CreateInstance result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPOSModifierGroupCompanyItemDataTable = CType(MyBase.Clone,AcPOSModifierGroupCompanyItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps clones and copies of this table typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPOSModifierGroupCompanyItemDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads all fifteen column fields by name; a missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPOSModifierGroupCompanyItemID = MyBase.Columns("AcPOSModifierGroupCompanyItemID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcPOSModifierGroupID = MyBase.Columns("AcPOSModifierGroupID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnModifierItemIsStock = MyBase.Columns("ModifierItemIsStock")
            Me.columnModifierItemDesc = MyBase.Columns("ModifierItemDesc")
            Me.columnModifierItemPrice = MyBase.Columns("ModifierItemPrice")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnIsUseStockPOSPrice = MyBase.Columns("IsUseStockPOSPrice")
        End Sub
        
        ''' <summary>
        ''' Adds the fifteen columns in the order the value-array overload relies on, then declares
        ''' the key and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPOSModifierGroupCompanyItemID = New Global.System.Data.DataColumn("AcPOSModifierGroupCompanyItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPOSModifierGroupCompanyItemID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcPOSModifierGroupID = New Global.System.Data.DataColumn("AcPOSModifierGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPOSModifierGroupID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnModifierItemIsStock = New Global.System.Data.DataColumn("ModifierItemIsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemIsStock)
            Me.columnModifierItemDesc = New Global.System.Data.DataColumn("ModifierItemDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemDesc)
            Me.columnModifierItemPrice = New Global.System.Data.DataColumn("ModifierItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemPrice)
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
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnIsUseStockPOSPrice = New Global.System.Data.DataColumn("IsUseStockPOSPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUseStockPOSPrice)
            ' The True argument makes this constraint the table's primary key, which
            ' FindByAcPOSModifierGroupCompanyItemID uses.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPOSModifierGroupCompanyItem", New Global.System.Data.DataColumn() {Me.columnAcPOSModifierGroupCompanyItemID}, true))
            ' Required columns: the key (40), AcCompanyID (20), AcPOSModifierGroupID (50),
            ' ModifierItemIsStock (1), ModifierItemDesc (100), ModifierItemPrice, Stamp and
            ' IsUseStockPOSPrice (1). StockBarcode, the create and edit columns, AcStockID and
            ' AcStockUOMID allow DBNull and get IsNull and SetNull helpers in the row class.
            Me.columnAcPOSModifierGroupCompanyItemID.AllowDBNull = false
            Me.columnAcPOSModifierGroupCompanyItemID.Unique = true
            Me.columnAcPOSModifierGroupCompanyItemID.Caption = ""
            Me.columnAcPOSModifierGroupCompanyItemID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = ""
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcPOSModifierGroupID.AllowDBNull = false
            Me.columnAcPOSModifierGroupID.Caption = ""
            Me.columnAcPOSModifierGroupID.MaxLength = 50
            Me.columnStockBarcode.Caption = ""
            Me.columnStockBarcode.MaxLength = 40
            Me.columnModifierItemIsStock.AllowDBNull = false
            Me.columnModifierItemIsStock.Caption = ""
            Me.columnModifierItemIsStock.MaxLength = 1
            Me.columnModifierItemDesc.AllowDBNull = false
            Me.columnModifierItemDesc.Caption = ""
            Me.columnModifierItemDesc.MaxLength = 100
            Me.columnModifierItemPrice.AllowDBNull = false
            Me.columnModifierItemPrice.Caption = ""
            Me.columnCreateBy.Caption = ""
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = ""
            Me.columnEditBy.Caption = ""
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = ""
            Me.columnStamp.AllowDBNull = false
            Me.columnStamp.Caption = ""
            ' Only AcStockID, AcStockUOMID and IsUseStockPOSPrice receive display captions.
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnIsUseStockPOSPrice.AllowDBNull = false
            Me.columnIsUseStockPOSPrice.Caption = "Use POS Price"
            Me.columnIsUseStockPOSPrice.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; it joins the table only through
        ''' AddAcPOSModifierGroupCompanyItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPOSModifierGroupCompanyItemRow() As AcPOSModifierGroupCompanyItemRow
            Return CType(Me.NewRow,AcPOSModifierGroupCompanyItemRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow build AcPOSModifierGroupCompanyItemRow instances, which the casts in this
        ''' class depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPOSModifierGroupCompanyItemRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPOSModifierGroupCompanyItemRow)
        End Function
        
        ''' <summary>
        ''' Same callback pattern as the other table: base handling first, then the typed event,
        ''' raised only when subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcPOSModifierGroupCompanyItemRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyItemRowChanged(Me, New AcPOSModifierGroupCompanyItemRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPOSModifierGroupCompanyItemRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyItemRowChanging(Me, New AcPOSModifierGroupCompanyItemRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPOSModifierGroupCompanyItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyItemRowDeleted(Me, New AcPOSModifierGroupCompanyItemRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcPOSModifierGroupCompanyItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcPOSModifierGroupCompanyItemRowDeleting(Me, New AcPOSModifierGroupCompanyItemRowChangeEvent(CType(e.Row,AcPOSModifierGroupCompanyItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same immediate removal as RemoveAcPOSModifierGroupCompanyRow: the row leaves Rows rather
        ''' than staying in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcPOSModifierGroupCompanyItemRow(ByVal row As AcPOSModifierGroupCompanyItemRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same provider shape as the other table's, differing only in the fixed tableTypeName. It
        ''' also registers the whole DataSet schema in xs unless an identical one is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20590AcPOSModifierGroupCompanyDM = New ims20590AcPOSModifierGroupCompanyDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "AcPOSModifierGroupCompanyItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPOSModifierGroupCompanyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, captured once when the row is built. Every property
        ''' goes through this table's cached column fields, so the row depends on the table's
        ''' InitClass or InitVars having run.
        ''' </summary>
        Private tableAcPOSModifierGroupCompany As AcPOSModifierGroupCompanyDataTable
        
        ''' <summary>
        ''' Reached through NewRowFromBuilder. The builder ties the row to its table, which is why
        ''' Me.Table can be cast here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSModifierGroupCompany = CType(Me.Table,AcPOSModifierGroupCompanyDataTable)
        End Sub
        
        ''' <summary>
        ''' Required columns are read with a direct CType. A fresh row holds DBNull until a value is
        ''' set, and reading it then throws a plain InvalidCastException, not the
        ''' StrongTypingException the nullable columns throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPOSModifierGroupCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompany.AcPOSModifierGroupCompanyIDColumn),String)
            End Get
            Set
                ' Assigning through the row indexer applies the column rules. A key over 40
                ' characters fails, and once the row is in the table a duplicate key breaks the
                ' primary-key constraint.
                Me(Me.tableAcPOSModifierGroupCompany.AcPOSModifierGroupCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompany.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPOSModifierGroupID() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompany.AcPOSModifierGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.AcPOSModifierGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column: the Try turns the InvalidCastException from casting DBNull into a
        ''' StrongTypingException that names the column. Call IsCreateByNull first to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompany.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPOSModifierGroupCompany' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored date converts directly. CType of DBNull to Date throws the InvalidCastException
        ''' caught here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompany.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPOSModifierGroupCompany' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompany.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPOSModifierGroupCompany' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompany.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPOSModifierGroupCompany' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is a required Integer, returned as stored; nothing in this class computes or
        ''' changes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompany.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompany.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPOSModifierGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompany.AcPOSModifierGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompany.AcPOSModifierGroupDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks for DBNull without casting, so it never throws the StrongTypingException the
        ''' CreateBy getter can.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompany.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which CreateBy accepts because InitClass leaves AllowDBNull at its
        ''' default True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPOSModifierGroupCompany.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompany.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' The Date-typed setter cannot express a missing value, so this helper is the way to clear
        ''' CreateDate; EditDate has the same helper below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPOSModifierGroupCompany.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompany.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPOSModifierGroupCompany.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompany.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPOSModifierGroupCompany.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPOSModifierGroupCompanyItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed item table, set in the constructor; all properties reach their columns
        ''' through it.
        ''' </summary>
        Private tableAcPOSModifierGroupCompanyItem As AcPOSModifierGroupCompanyItemDataTable
        
        ''' <summary>
        ''' Reached through the item table's NewRowFromBuilder, so Me.Table is always an
        ''' AcPOSModifierGroupCompanyItemDataTable here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSModifierGroupCompanyItem = CType(Me.Table,AcPOSModifierGroupCompanyItemDataTable)
        End Sub
        
        ''' <summary>
        ''' Required key: a DBNull here makes the direct CType throw InvalidCastException, not a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPOSModifierGroupCompanyItemID() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.AcPOSModifierGroupCompanyItemIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.AcPOSModifierGroupCompanyItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPOSModifierGroupID() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.AcPOSModifierGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.AcPOSModifierGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockBarcode allows DBNull. The getter wraps the cast failure in a
        ''' StrongTypingException, so check IsStockBarcodeNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'AcPOSModifierGroupCompanyItem' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.StockBarcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A required one-character string. The code places no limit on its value beyond MaxLength
        ''' 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemIsStock() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.ModifierItemIsStockColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.ModifierItemIsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemDesc() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.ModifierItemDescColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.ModifierItemDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A required Decimal, stored and returned without rounding in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.ModifierItemPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.ModifierItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcPOSModifierGroupCompanyItem' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcPOSModifierGroupCompanyItem' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcPOSModifierGroupCompanyItem' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcPOSModifierGroupCompanyItem' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer. It has no IsNull helper because the column rejects DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable, so the getter wraps a DBNull cast failure the same way. IsAcStockIDNull tests
        ''' it safely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.AcStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'AcPOSModifierGroupCompanyItem' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'AcPOSModifierGroupCompanyItem' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required one-character string like ModifierItemIsStock. It has no IsNull helper because
        ''' the column is declared non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUseStockPOSPrice() As String
            Get
                Return CType(Me(Me.tableAcPOSModifierGroupCompanyItem.IsUseStockPOSPriceColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSModifierGroupCompanyItem.IsUseStockPOSPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The helpers from here on cover exactly the columns InitClass leaves nullable:
        ''' StockBarcode, the four audit columns, AcStockID and AcStockUOMID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.StockBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockBarcodeNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.StockBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the stored value without casting, so it cannot throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.AcStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.AcStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSModifierGroupCompanyItem.AcStockUOMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDNull()
            Me(Me.tableAcPOSModifierGroupCompanyItem.AcStockUOMIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPOSModifierGroupCompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row whose change raised the event, stored as the same instance the table passed in.
        ''' </summary>
        Private eventRow As AcPOSModifierGroupCompanyRow
        
        ''' <summary>
        ''' The DataRowAction reported by the base DataTable event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On overrides from e.Row cast to the typed row and from e.Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPOSModifierGroupCompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPOSModifierGroupCompanyRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPOSModifierGroupCompanyItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pair of row and action, for the item table's typed events.
        ''' </summary>
        Private eventRow As AcPOSModifierGroupCompanyItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPOSModifierGroupCompanyItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPOSModifierGroupCompanyItemRow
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

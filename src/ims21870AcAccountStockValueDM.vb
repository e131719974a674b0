' Defines a typed DataSet with one table, AcAccountStockValue, and its 34 typed columns, together
' with a typed row class and a typed event-argument class. The DataSet builds the table in
' InitClass and keeps a cached reference to it. InitVars refreshes that reference from the Tables
' collection after Clone, XML reads and deserialization, and when a table or relation is removed.
' The table class fixes the column order, the primary key and the per-column null and length
' rules. Each typed row reaches its values through the column fields the table binds, so those
' fields must be bound before any row accessor runs. Option Strict Off lets implicit narrowing
' conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21870AcAccountStockValueDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21870AcAccountStockValueDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' This is a cached reference to the typed table. InitVars keeps it in step with the Tables
    ''' collection.
    ''' </summary>
    Private tableAcAccountStockValue As AcAccountStockValueDataTable
    
    ''' <summary>
    ''' The mode decides whether serialization writes the schema along with the data. It starts as
    ''' IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new, empty DataSet with the fixed schema. InitClass creates the typed table and its
    ''' columns, and the removal handler is then wired so that later removals keep the cached table
    ''' field current.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' The parameterless base constructor leaves a DataSet with no tables, so the only table
        ' comes from InitClass below.
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so the DataSet treats it as a single
        ' initialisation.
        Me.BeginInit
        ' InitClass sets the cached table field itself. The handler attached afterwards is not
        ' needed for that, and it would ignore an Add in any case.
        Me.InitClass
        ' One handler serves both collections. It refreshes the cached typed table whenever a
        ' table or relation is removed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' InitClass adds no relations, so this collection starts empty. The handler is still
        ' attached, so removing a relation that some other code added also triggers a rebind.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' This closes the bracket opened by BeginInit. Once the schema is complete, the DataSet
        ' finishes its initialisation.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Runtime serialization calls this constructor to restore a DataSet. The binary format takes
    ''' an early return, while the XML-schema format rebuilds the typed table, copies the DataSet
    ''' settings and then loads the row data from info.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument stops the base class from building the schema itself. This
        ' constructor rebuilds it below, from either the binary data or the stored XML schema.
        MyBase.New(info, context, false)
        ' In binary form the base class has already restored the tables, so only the cached typed
        ' field needs binding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing False skips the table's own InitVars. The table's deserialization
            ' constructor already binds its column fields.
            Me.InitVars(false)
            ' The binary path wires the same removal handler as the other path. It returns before
            ' the shared wiring at the end of the constructor.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips GetSerializationData below. This path relies on the base
            ' constructor for the data as well as the tables.
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" entry. It is read before the mode
        ' check because both branches need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode stored with the data picks the rebuild route. Only IncludeSchema goes through
        ' the scratch DataSet and the typed wrapper. Any other mode reads the schema directly into
        ' this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A scratch DataSet takes the schema first, so the typed table can be put in place
            ' before any columns are merged in.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The schema text is parsed in memory through a StringReader. A malformed schema
            ' string makes ReadXmlSchema throw, and deserialization fails at this point.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the stored schema has no table of this name, none is added, and InitVars then
            ' leaves the typed field at Nothing.
            If (Not (ds.Tables("AcAccountStockValue")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings and adds no columns.
                ' The Merge below supplies the columns, so this step must come first for them to
                ' land in the typed table rather than a plain DataTable.
                MyBase.Tables.Add(New AcAccountStockValueDataTable(ds.Tables("AcAccountStockValue")))
            End If
            ' The DataSet-level settings come from the stored schema rather than from InitClass,
            ' which this constructor never calls. The restored instance therefore matches what was
            ' serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale affects how the DataSet compares and sorts strings, so it is restored
            ' together with CaseSensitive just below.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Copying EnforceConstraints means a DataSet that was serialized with constraint
            ' checks off is restored with them off.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates any tables and columns that exist only in the
            ' scratch DataSet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The typed field and its column fields are bound only now, once the merged columns
            ' exist.
            Me.InitVars
        Else
            ' When the schema was excluded, it is read straight into this DataSet instead.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place. In the reverse order there would
        ' be no columns to receive the values.
        Me.GetSerializationData(info, context)
        ' The handlers are attached after the rebuild. SchemaChanged reacts only to removals, so a
        ' later removal of the table clears the cached field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' This returns the cached typed table. It is Nothing after the table is removed from Tables,
    ''' or when a stored schema had no table of this name. The Content visibility lets the designer
    ''' serialize the table's contents, not the property itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcAccountStockValue() As AcAccountStockValueDataTable
        Get
            Return Me.tableAcAccountStockValue
        End Get
    End Property
    
    ''' <summary>
    ''' The override keeps the mode in this class's own field instead of the base DataSet. It is
    ''' browsable and visible to the designer, so the mode can be chosen at design time.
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
            ' No check is made on the value here. The constructor and InitClass both start it at
            ' IncludeSchema.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property is redeclared with Shadows only to attach the Hidden attribute, so the
    ''' designer does not write out the table collection. Code holding a plain DataSet reference
    ''' reaches the same collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' This is hidden from designer serialization and returns the same collection as the
            ' base class.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' This follows the same pattern as Tables. The relation collection is hidden from designer
    ''' serialization but behaves exactly like the base collection.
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
    ''' The base DataSet calls this hook when it needs the derived schema built. It repeats the same
    ''' InitClass steps as the public constructor, but it does not attach the removal handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' This builds the fixed schema when the base class asks the derived type to initialise
        ' itself.
        Me.BeginInit
        ' InitClass adds a fresh typed table and resets the DataSet name, prefix, constraint
        ' checking and serialization mode to their fixed values.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' This returns a copy with the same schema and no rows, which is the base Clone behaviour. The
    ''' cast back to this type holds because the base clone creates an instance of the runtime type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims21870AcAccountStockValueDM = CType(MyBase.Clone,ims21870AcAccountStockValueDM)
        ' The clone's cached fields are rebound to the tables the clone actually holds.
        cln.InitVars
        ' The mode lives in a field of this class, so the base clone does not carry it and it is
        ' copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Tables and relations are not written out by the designer. The typed table property
        ' carries their content instead.
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps relations out of designer-generated code, matching
    ''' ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The DataSet's XmlSerializer support reads through this method. The reader's content decides
    ''' between the embedded-schema path and the plain read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' With an embedded schema, the DataSet is reset and rebuilt the same way as in the
        ' deserialization constructor, so the table comes back as the typed class.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the DataSet, so the rebuild starts from nothing.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch DataSet takes in the inline schema and the data, so the Merge
            ' below brings rows as well as columns into this instance.
            ds.ReadXml(reader)
            ' The typed wrapper is added only when the table exists in what was read. Otherwise
            ' the table is missing afterwards, and the cached field ends up Nothing.
            If (Not (ds.Tables("AcAccountStockValue")) Is Nothing) Then
                MyBase.Tables.Add(New AcAccountStockValueDataTable(ds.Tables("AcAccountStockValue")))
            End If
            ' These settings are taken from what was read and replace the values this instance had
            ' before the Reset.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the Merge fills the typed
            ' table added above. Any other tables in the XML are added as plain DataTables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The cached field and the column fields are bound only now, once the merged columns
            ' exist.
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read into the existing typed schema.
            Me.ReadXml(reader)
            ' The cached fields are rebound in case the read changed the table collection.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' GetTypedDataSetSchema and GetTypedTableSchema call this to get the schema object that they
    ''' compare with and add to a schema set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' This returns the DataSet's schema as an XmlSchema by writing it out and parsing it back.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' With Nothing as the encoding, the writer emits UTF-8. The writer is not closed, so the
        ' memory stream stays open for the read below.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing. Reading from the end would yield an empty
        ' schema.
        stream.Position = 0
        ' A Nothing validation handler makes XmlSchema.Read throw on a schema error instead of
        ' reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Clone, ReadXmlSerializable, the XML path of the deserialization constructor and
    ''' SchemaChanged call this overload after anything that can replace the table instance or its
    ''' columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This default overload rebinds both the table field and the table's column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' The table is looked up by name on every call. A table added later under the same name is
    ''' therefore picked up the next time this runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The field is left at Nothing when no table of that name exists. A table of that name
        ' that is not this typed class makes the cast throw InvalidCastException.
        Me.tableAcAccountStockValue = CType(MyBase.Tables("AcAccountStockValue"),AcAccountStockValueDataTable)
        ' Callers pass False when the table has already bound its own column fields.
        If (initTable = true) Then
            ' When the lookup found no table, the column binding is skipped, so calling this on a
            ' DataSet without the table does not throw.
            If (Not (Me.tableAcAccountStockValue) Is Nothing) Then
                ' This rebinds the table's column fields to the columns it holds now, which after
                ' a Merge are the merged columns.
                Me.tableAcAccountStockValue.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' This sets the DataSet-level identity and creates the single typed table. The public
    ''' constructor and InitializeDerivedDataSet both build a fresh instance's schema through this
    ''' method.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The DataSetName is also the root element name of XML written by this DataSet, and it
        ' matches the XmlRoot attribute on the class.
        Me.DataSetName = "ims21870AcAccountStockValueDM"
        ' With an empty prefix, elements are written without a namespace prefix.
        Me.Prefix = ""
        ' Constraints are checked from the start. The primary key and the not-null settings on the
        ' table are therefore enforced on every add and edit, not only on save.
        Me.EnforceConstraints = true
        ' This writes through the overridden property, so the backing field is set to
        ' IncludeSchema once more.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless table constructor builds every column and the key, so the table is
        ' complete before it joins the DataSet.
        Me.tableAcAccountStockValue = New AcAccountStockValueDataTable()
        ' Adding the table raises CollectionChanged with an Add action. During construction the
        ' handler is not yet attached, and SchemaChanged ignores adds anyway.
        MyBase.Tables.Add(Me.tableAcAccountStockValue)
    End Sub
    
    ''' <summary>
    ''' The designer looks for a ShouldSerialize method named after a property. Returning False
    ''' keeps the typed table property out of generated designer code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcAccountStockValue() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' One handler serves both Tables and Relations. Neither the sender nor the removed element is
    ''' examined, so any removal from either collection causes a full rebind.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. After a removal the lookup by name can return Nothing, and
        ' the cached field must not keep pointing at a table that has left the collection.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' This runs the full InitVars, which also rebinds the table's column fields if a table
            ' of that name is still present.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute on the class names this method, and XmlSerializer calls it
    ''' to describe the type. It adds the DataSet's schema to the supplied set unless an identical
    ''' one is already there. It always returns a complex type whose content is a single wildcard.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain the schema of this type.
        Dim ds As ims21870AcAccountStockValueDM = New ims21870AcAccountStockValueDM()
        ' The complex type built here is what the XML serializer receives. The real element
        ' definitions live in the schema added to xs.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The complex type accepts any element in the DataSet's namespace. The element definitions
        ' themselves come from the schema added to the set.
        any.Namespace = ds.Namespace
        ' The single wildcard is placed in a sequence, and that sequence becomes the content of
        ' the type.
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema comes from the fresh instance, so it reflects what InitClass defines rather
        ' than any runtime changes to other instances.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The schema set may already hold a schema for this target namespace. An identical one is
        ' found here and not added again. A differing one falls through to the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two in-memory streams hold the serialized text, one for the new schema and one for
            ' each candidate in turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is written once before the loop, and each comparison reads it
                ' back from the start.
                dsSchema.Write(s1)
                ' Only the schemas registered under the same target namespace are enumerated.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' Each candidate is tried in turn, and the first one that matches byte for byte
                ' ends the search.
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' One stream is reused for every candidate schema. Truncating it first stops
                    ' leftover bytes from a longer earlier schema from being compared.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different length cannot be equal, so the byte comparison runs
                    ' only when the lengths match.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound before the comparison, because after writing,
                        ' each stands at its end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The two schemas are compared byte by byte. The loop stops at the first
                        ' byte that differs, so the position only reaches the end below when every
                        ' byte matched.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Example: two 500-byte schemas that first differ at offset 120 stop the
                        ' loop with Position at 121. That is not 500, so this test fails and the
                        ' next candidate is tried.
                        If (s1.Position = s1.Length) Then
                            ' This return sits inside the Try, so the Finally still closes both
                            ' streams.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed in every case: when the method returns from inside the
                ' loop, when the loop finishes, or when something throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when the set has no schema for the namespace, or none of them matches
        ' byte for byte.
        xs.Add(dsSchema)
        ' The same wildcard type is returned whether or not the schema was added.
        Return type
    End Function
    
    ''' <summary>
    ''' This is the signature of the table's four typed row events. The argument carries the row
    ''' already cast to AcAccountStockValueRow, together with the row action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcAccountStockValueRowChangeEventHandler(ByVal sender As Object, ByVal e As AcAccountStockValueRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcAccountStockValueDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcAccountStockValueRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass when the column is created, and again by InitVars
        ''' when the columns are looked up after Clone, Merge or deserialization.
        ''' </summary>
        Private columnAcAccountStockValueID As Global.System.Data.DataColumn
        
        Private columnAcFiscalYearID As Global.System.Data.DataColumn
        
        Private columnYearMonthID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountStockLinkID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AmountBalance is the only Decimal column in the table.
        ''' </summary>
        Private columnAmountBalance As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Every name and description column from here to AccountDescriptionStockBalance is a
        ''' required string.
        ''' </summary>
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountStockLinkDesc As Global.System.Data.DataColumn
        
        Private columnAccountNoStockOpen As Global.System.Data.DataColumn
        
        Private columnAccountNoStockClose As Global.System.Data.DataColumn
        
        Private columnAccountNoStockBalance As Global.System.Data.DataColumn
        
        Private columnAccountDescriptionStockOpen As Global.System.Data.DataColumn
        
        Private columnAccountDescriptionStockClose As Global.System.Data.DataColumn
        
        Private columnAccountDescriptionStockBalance As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fiscal year and fiscal month date columns are required. Of the Date columns, only
        ''' CreateDate and EditDate may hold DBNull.
        ''' </summary>
        Private columnFiscalYearDateFrom As Global.System.Data.DataColumn
        
        Private columnFiscalYearDateTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsFiscalYear is a one-character string, not a Boolean.
        ''' </summary>
        Private columnIsFiscalYear As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' YearID and MonthID, like YearMonthID, are required Integer columns.
        ''' </summary>
        Private columnYearID As Global.System.Data.DataColumn
        
        Private columnMonthID As Global.System.Data.DataColumn
        
        Private columnMonthName As Global.System.Data.DataColumn
        
        Private columnMonthNameShort As Global.System.Data.DataColumn
        
        Private columnFiscalMonthDateFrom As Global.System.Data.DataColumn
        
        Private columnFiscalMonthDateTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This builds a standalone table with the full column set and the key. TableName is set
        ''' before InitClass, and it matches the name the DataSet uses to find the table in
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet's InitVars and its rebuild paths use this same literal. Changing one
            ' without the others leaves the cached table field Nothing.
            Me.TableName = "AcAccountStockValue"
            Me.BeginInit
            ' InitClass creates every column, so a table made this way never needs InitVars to
            ' bind its fields.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The DataSet's rebuild paths call this with a table read from a stored schema, then Merge
        ''' to supply the columns and rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Keeping the source name is what lets the DataSet find this table again by name in
            ' InitVars.
            Me.TableName = table.TableName
            ' Properties are copied only where they differ from the owning DataSet, so equal
            ' values keep following the DataSet. The source table must belong to a DataSet; one
            ' without a DataSet makes these comparisons fail with a NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their string names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Example: en-US and en-GB differ as strings, so the table gets its own Locale.
                ' Two en-US cultures match, and the table keeps following the DataSet.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Only table-level settings are copied. Columns and rows are left for the caller to
            ' supply.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes the row storage. It does not limit how many rows the
            ' table can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This runs when a serialized table of this type is restored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the columns and rows, and InitVars then binds the column
            ' fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field bound by InitClass or InitVars. If a rebuild left
        ''' the column out, the property returns Nothing, and the row accessors pass that straight
        ''' to the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountStockValueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountStockValueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcFiscalYearIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcFiscalYearID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YearMonthIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearMonthID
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
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountStockLinkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountStockLinkID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountBalance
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
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountStockLinkDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountStockLinkDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoStockOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoStockOpen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoStockCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoStockClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoStockBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoStockBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescriptionStockOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescriptionStockOpen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescriptionStockCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescriptionStockClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescriptionStockBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescriptionStockBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiscalYearDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalYearDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiscalYearDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalYearDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsFiscalYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsFiscalYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YearIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MonthIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MonthNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MonthNameShortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthNameShort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiscalMonthDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalMonthDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiscalMonthDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalMonthDateTo
            End Get
        End Property
        
        ''' <summary>
        ''' Example: load three unchanged rows and call Delete on one. Count stays 3 until
        ''' AcceptChanges removes the deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count includes rows in every state, including those marked deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Example: on a table with two rows, Item(0) and Item(1) are valid, and Item(2) throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcAccountStockValueRow
            Get
                ' An index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),AcAccountStockValueRow)
            End Get
        End Property
        
        ''' <summary>
        ''' OnRowChanging raises this before a change is committed. An exception thrown by a handler
        ''' propagates to the code making the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountStockValueRowChanging As AcAccountStockValueRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowChanged raises this after the change, once the base RowChanged handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountStockValueRowChanged As AcAccountStockValueRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowDeleting raises this before the row is marked deleted, while its current values can
        ''' still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountStockValueRowDeleting As AcAccountStockValueRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowDeleted raises this after the row has been marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountStockValueRowDeleted As AcAccountStockValueRowChangeEventHandler
        
        ''' <summary>
        ''' Call this after filling a row from NewAcAccountStockValueRow. The not-null, length and
        ''' key checks run at this point, so a required column left unset makes the add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcAccountStockValueRow(ByVal row As AcAccountStockValueRow)
            ' The row must come from this table's NewAcAccountStockValueRow and must not have been
            ' added yet. Rows that belong to another table, or that are already in a table, are
            ' rejected.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' This creates, fills and adds a row in one call, and returns the added row so the caller
        ''' can read values back or change them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcAccountStockValueRow(ByVal AcAccountStockValueID As String, ByVal AcFiscalYearID As String, ByVal YearMonthID As Integer, ByVal AcCompanyID As String, ByVal AcLocationID As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobID As String, ByVal AcAccountStockLinkID As String, ByVal AmountBalance As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyName As String, ByVal AcLocationDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AcAccountJobDesc As String, ByVal AcAccountStockLinkDesc As String, ByVal AccountNoStockOpen As String, ByVal AccountNoStockClose As String, ByVal AccountNoStockBalance As String, ByVal AccountDescriptionStockOpen As String, ByVal AccountDescriptionStockClose As String, ByVal AccountDescriptionStockBalance As String, ByVal FiscalYearDateFrom As Date, ByVal FiscalYearDateTo As Date, ByVal IsFiscalYear As String, ByVal YearID As Integer, ByVal MonthID As Integer, ByVal MonthName As String, ByVal MonthNameShort As String, ByVal FiscalMonthDateFrom As Date, ByVal FiscalMonthDateTo As Date) As AcAccountStockValueRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
            Dim rowAcAccountStockValueRow As AcAccountStockValueRow = CType(Me.NewRow,AcAccountStockValueRow)
            ' Values go in by position, so this order must match the column order in InitClass.
            ' Inserting a column there shifts every later value. For example, YearMonthID is the
            ' third entry because it is the third column added.
            Dim columnValuesArray() As Object = New Object() {AcAccountStockValueID, AcFiscalYearID, YearMonthID, AcCompanyID, AcLocationID, AcAccountDepartmentID, AcAccountJobID, AcAccountStockLinkID, AmountBalance, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyName, AcLocationDesc, AcAccountDepartmentDesc, AcAccountJobDesc, AcAccountStockLinkDesc, AccountNoStockOpen, AccountNoStockClose, AccountNoStockBalance, AccountDescriptionStockOpen, AccountDescriptionStockClose, AccountDescriptionStockBalance, FiscalYearDateFrom, FiscalYearDateTo, IsFiscalYear, YearID, MonthID, MonthName, MonthNameShort, FiscalMonthDateFrom, FiscalMonthDateTo}
            ' A value of the wrong type for its column, or a string longer than the column's
            ' MaxLength, makes this assignment throw.
            rowAcAccountStockValueRow.ItemArray = columnValuesArray
            ' Adding enforces the table's constraints. A duplicate AcAccountStockValueID raises a
            ' ConstraintException. Nothing passed for a string column that disallows nulls leaves
            ' DBNull and makes the add fail. CreateDate and EditDate are Date parameters here, so
            ' this overload cannot leave them null; call SetCreateDateNull or SetEditDateNull
            ' afterwards.
            Me.Rows.Add(rowAcAccountStockValueRow)
            Return rowAcAccountStockValueRow
        End Function
        
        ''' <summary>
        ''' Example: with rows keyed A1 and B2, passing B2 returns the second row and C3 returns
        ''' Nothing. The string match follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcAccountStockValueID(ByVal AcAccountStockValueID As String) As AcAccountStockValueRow
            ' Find works only because InitClass makes the ID column the primary key. It returns
            ' Nothing when no row has the given ID.
            Return CType(Me.Rows.Find(New Object() {AcAccountStockValueID}),AcAccountStockValueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, so it is this typed class.
            ' InitVars then binds its column fields.
            Dim cln As AcAccountStockValueDataTable = CType(MyBase.Clone,AcAccountStockValueDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' This lets base operations such as Clone create the typed table rather than a plain
            ' DataTable.
            Return New AcAccountStockValueDataTable()
        End Function
        
        ''' <summary>
        ''' The DataSet's InitVars, this table's Clone and the deserialization constructor call
        ''' this. It only reads the Columns collection and changes no schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A name missing from the table leaves its field at
            ' Nothing, and the matching row accessors then fail.
            Me.columnAcAccountStockValueID = MyBase.Columns("AcAccountStockValueID")
            Me.columnAcFiscalYearID = MyBase.Columns("AcFiscalYearID")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnAcAccountStockLinkID = MyBase.Columns("AcAccountStockLinkID")
            Me.columnAmountBalance = MyBase.Columns("AmountBalance")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountStockLinkDesc = MyBase.Columns("AcAccountStockLinkDesc")
            Me.columnAccountNoStockOpen = MyBase.Columns("AccountNoStockOpen")
            Me.columnAccountNoStockClose = MyBase.Columns("AccountNoStockClose")
            Me.columnAccountNoStockBalance = MyBase.Columns("AccountNoStockBalance")
            Me.columnAccountDescriptionStockOpen = MyBase.Columns("AccountDescriptionStockOpen")
            Me.columnAccountDescriptionStockClose = MyBase.Columns("AccountDescriptionStockClose")
            Me.columnAccountDescriptionStockBalance = MyBase.Columns("AccountDescriptionStockBalance")
            Me.columnFiscalYearDateFrom = MyBase.Columns("FiscalYearDateFrom")
            Me.columnFiscalYearDateTo = MyBase.Columns("FiscalYearDateTo")
            Me.columnIsFiscalYear = MyBase.Columns("IsFiscalYear")
            Me.columnYearID = MyBase.Columns("YearID")
            Me.columnMonthID = MyBase.Columns("MonthID")
            Me.columnMonthName = MyBase.Columns("MonthName")
            Me.columnMonthNameShort = MyBase.Columns("MonthNameShort")
            Me.columnFiscalMonthDateFrom = MyBase.Columns("FiscalMonthDateFrom")
            ' From here on, the column properties and row accessors point at the columns this
            ' table instance actually holds.
            Me.columnFiscalMonthDateTo = MyBase.Columns("FiscalMonthDateTo")
        End Sub
        
        ''' <summary>
        ''' This defines the full schema of the table. Each column is created with its name and type
        ''' and then added, the key follows, and then nullability, captions and lengths are set
        ''' column by column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes the column positions that the value array in
            ' AddAcAccountStockValueRow relies on.
            Me.columnAcAccountStockValueID = New Global.System.Data.DataColumn("AcAccountStockValueID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add attaches the column to this table. The field assigned just above keeps a
            ' direct reference for the accessors.
            MyBase.Columns.Add(Me.columnAcAccountStockValueID)
            Me.columnAcFiscalYearID = New Global.System.Data.DataColumn("AcFiscalYearID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcFiscalYearID)
            ' YearMonthID is the first Integer column, and it carries no caption-free defaults:
            ' its rules are set further down with the others.
            Me.columnYearMonthID = New Global.System.Data.DataColumn("YearMonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMonthID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountStockLinkID = New Global.System.Data.DataColumn("AcAccountStockLinkID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountStockLinkID)
            ' AmountBalance uses Decimal, so values keep exact decimal digits instead of binary
            ' floating point.
            Me.columnAmountBalance = New Global.System.Data.DataColumn("AmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalance)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate is a Date column that stays nullable, unlike the fiscal date columns
            ' further down.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is created as an Integer column and is made required later in this method.
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountStockLinkDesc = New Global.System.Data.DataColumn("AcAccountStockLinkDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountStockLinkDesc)
            Me.columnAccountNoStockOpen = New Global.System.Data.DataColumn("AccountNoStockOpen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoStockOpen)
            Me.columnAccountNoStockClose = New Global.System.Data.DataColumn("AccountNoStockClose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoStockClose)
            Me.columnAccountNoStockBalance = New Global.System.Data.DataColumn("AccountNoStockBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoStockBalance)
            Me.columnAccountDescriptionStockOpen = New Global.System.Data.DataColumn("AccountDescriptionStockOpen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescriptionStockOpen)
            Me.columnAccountDescriptionStockClose = New Global.System.Data.DataColumn("AccountDescriptionStockClose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescriptionStockClose)
            Me.columnAccountDescriptionStockBalance = New Global.System.Data.DataColumn("AccountDescriptionStockBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescriptionStockBalance)
            Me.columnFiscalYearDateFrom = New Global.System.Data.DataColumn("FiscalYearDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalYearDateFrom)
            Me.columnFiscalYearDateTo = New Global.System.Data.DataColumn("FiscalYearDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalYearDateTo)
            ' IsFiscalYear is typed as String. The one-character limit set below is its only
            ' content rule.
            Me.columnIsFiscalYear = New Global.System.Data.DataColumn("IsFiscalYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFiscalYear)
            Me.columnYearID = New Global.System.Data.DataColumn("YearID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearID)
            Me.columnMonthID = New Global.System.Data.DataColumn("MonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthID)
            Me.columnMonthName = New Global.System.Data.DataColumn("MonthName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthName)
            Me.columnMonthNameShort = New Global.System.Data.DataColumn("MonthNameShort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthNameShort)
            Me.columnFiscalMonthDateFrom = New Global.System.Data.DataColumn("FiscalMonthDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalMonthDateFrom)
            ' This is the last column added, so it is the 34th and final entry in the value array
            ' of AddAcAccountStockValueRow.
            Me.columnFiscalMonthDateTo = New Global.System.Data.DataColumn("FiscalMonthDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalMonthDateTo)
            ' The final True makes this constraint the primary key, which
            ' FindByAcAccountStockValueID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcAccountStockValue", New Global.System.Data.DataColumn() {Me.columnAcAccountStockValueID}, true))
            ' Together with the constraint above, every row needs a distinct, non-null ID of at
            ' most 40 characters.
            Me.columnAcAccountStockValueID.AllowDBNull = false
            ' The key constraint above already makes this column unique, so Unique reads True
            ' either way.
            Me.columnAcAccountStockValueID.Unique = true
            ' Captions are display labels only. Columns are still found by their names.
            Me.columnAcAccountStockValueID.Caption = "Record ID"
            ' Example: a 41-character ID makes the assignment throw, while an ID of exactly 40
            ' characters is accepted.
            Me.columnAcAccountStockValueID.MaxLength = 40
            Me.columnAcFiscalYearID.AllowDBNull = false
            Me.columnAcFiscalYearID.Caption = "Fiscal Year ID"
            Me.columnAcFiscalYearID.MaxLength = 20
            Me.columnYearMonthID.AllowDBNull = false
            Me.columnYearMonthID.Caption = "Year Month ID"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcAccountStockLinkID.AllowDBNull = false
            Me.columnAcAccountStockLinkID.Caption = "Stock Account Link ID"
            ' The stock link ID allows 40 characters, like the record ID, while the other ID
            ' columns allow 20.
            Me.columnAcAccountStockLinkID.MaxLength = 40
            ' AmountBalance gets no MaxLength because length limits apply only to string columns.
            ' No range is set, so negative and zero balances are accepted.
            Me.columnAmountBalance.AllowDBNull = false
            Me.columnAmountBalance.Caption = "Balance"
            ' CreateBy, CreateDate, EditBy and EditDate keep AllowDBNull at its default of True.
            ' They are the only nullable columns, which is why only they have IsNull and SetNull
            ' helpers on the row.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            ' Stamp is a required integer and has no caption.
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            ' Name and description columns allow up to 100 characters, and the account-number
            ' columns 20.
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountStockLinkDesc.AllowDBNull = false
            Me.columnAcAccountStockLinkDesc.Caption = "Stock Account Link Description"
            Me.columnAcAccountStockLinkDesc.MaxLength = 100
            Me.columnAccountNoStockOpen.AllowDBNull = false
            Me.columnAccountNoStockOpen.Caption = "Stock Opening Account"
            Me.columnAccountNoStockOpen.MaxLength = 20
            Me.columnAccountNoStockClose.AllowDBNull = false
            Me.columnAccountNoStockClose.Caption = "Stock Closing Account"
            Me.columnAccountNoStockClose.MaxLength = 20
            Me.columnAccountNoStockBalance.AllowDBNull = false
            Me.columnAccountNoStockBalance.Caption = "Stock Balance Account"
            Me.columnAccountNoStockBalance.MaxLength = 20
            Me.columnAccountDescriptionStockOpen.AllowDBNull = false
            Me.columnAccountDescriptionStockOpen.Caption = "Stock Opening Account Description"
            Me.columnAccountDescriptionStockOpen.MaxLength = 100
            Me.columnAccountDescriptionStockClose.AllowDBNull = false
            Me.columnAccountDescriptionStockClose.Caption = "Stock Closing Account Description"
            Me.columnAccountDescriptionStockClose.MaxLength = 100
            Me.columnAccountDescriptionStockBalance.AllowDBNull = false
            Me.columnAccountDescriptionStockBalance.Caption = "Stock Balance Account Description"
            Me.columnAccountDescriptionStockBalance.MaxLength = 100
            Me.columnFiscalYearDateFrom.AllowDBNull = false
            Me.columnFiscalYearDateFrom.Caption = "Fiscal Year Date From"
            Me.columnFiscalYearDateTo.AllowDBNull = false
            Me.columnFiscalYearDateTo.Caption = "Fiscal Year Date To"
            Me.columnIsFiscalYear.AllowDBNull = false
            Me.columnIsFiscalYear.Caption = "Is Fiscal Year"
            ' IsFiscalYear holds at most one character.
            Me.columnIsFiscalYear.MaxLength = 1
            ' YearID and MonthID are required integers. No range such as 1 to 12 is enforced here.
            Me.columnYearID.AllowDBNull = false
            Me.columnYearID.Caption = "Year"
            Me.columnMonthID.AllowDBNull = false
            Me.columnMonthID.Caption = "Month ID"
            Me.columnMonthName.AllowDBNull = false
            Me.columnMonthName.Caption = "Month Name"
            ' MonthName allows at most 15 characters, and MonthNameShort below at most 3.
            Me.columnMonthName.MaxLength = 15
            Me.columnMonthNameShort.AllowDBNull = false
            Me.columnMonthNameShort.Caption = "Month Name Short"
            Me.columnMonthNameShort.MaxLength = 3
            Me.columnFiscalMonthDateFrom.AutoIncrementSeed = -1
            Me.columnFiscalMonthDateFrom.AutoIncrementStep = -1
            ' FiscalMonthDateFrom and FiscalMonthDateTo are required, like the fiscal year dates.
            Me.columnFiscalMonthDateFrom.AllowDBNull = false
            Me.columnFiscalMonthDateFrom.Caption = "Fiscal Month Date From"
            Me.columnFiscalMonthDateTo.AllowDBNull = false
            Me.columnFiscalMonthDateTo.Caption = "Fiscal Month Date To"
        End Sub
        
        ''' <summary>
        ''' Every column of the returned row starts as DBNull, because no column sets a default
        ''' value. Fill the required columns before adding the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcAccountStockValueRow() As AcAccountStockValueRow
            ' The new row stays detached until it is added, so not-null and key checks do not run
            ' yet.
            Return CType(Me.NewRow,AcAccountStockValueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow and row loading produce AcAccountStockValueRow instances, which
            ' every typed cast in this file relies on.
            Return New AcAccountStockValueRow(builder)
        End Function
        
        ''' <summary>
        ''' This reports the row class and must stay in step with NewRowFromBuilder, which creates
        ''' rows of that same class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcAccountStockValueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, and the typed event follows with the same row and
            ' action.
            MyBase.OnRowChanged(e)
            ' The cast holds because NewRowFromBuilder makes every row of this table an
            ' AcAccountStockValueRow.
            RaiseEvent AcAccountStockValueRowChanged(Me, New AcAccountStockValueRowChangeEvent(CType(e.Row,AcAccountStockValueRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' This follows the same pattern as OnRowChanged: the base handlers run first, then the
        ''' typed event with the cast row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcAccountStockValueRowChanging(Me, New AcAccountStockValueRowChangeEvent(CType(e.Row,AcAccountStockValueRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this event is raised, the row's state is Deleted. Reading its current values
        ''' through the typed properties then throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcAccountStockValueRowDeleted(Me, New AcAccountStockValueRowChangeEvent(CType(e.Row,AcAccountStockValueRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' This event comes before the delete takes effect, so handlers can still read the row's
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcAccountStockValueRowDeleting(Me, New AcAccountStockValueRowChangeEvent(CType(e.Row,AcAccountStockValueRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Passing a row that is not in this table makes the removal throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcAccountStockValueRow(ByVal row As AcAccountStockValueRow)
            ' Remove takes the row out at once instead of marking it deleted, so the removal is
            ' not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute on the table class names this method. Like
        ''' GetTypedDataSetSchema, it adds the DataSet schema to the set at most once, but the type
        ''' it returns describes an inline schema followed by a diffgram.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type wraps a sequence of two wildcards and carries two fixed
            ' attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole DataSet is created, not just a table, because the schema added to the set is
            ' the schema of the whole DataSet.
            Dim ds As ims21870AcAccountStockValueDM = New ims21870AcAccountStockValueDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' processed laxly, for an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs of 0 lets the inline schema be absent.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a schema for them is known, and
            ' otherwise accepts them as they are.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The attribute is named namespace, and its fixed value is taken from the DataSet
            ' instead of being written as a literal.
            attribute1.Name = "namespace"
            ' These fixed attributes let a reader identify the DataSet namespace and the typed
            ' table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table class name is written as a literal, so renaming the class also requires
            ' changing this string.
            attribute2.FixedValue = "AcAccountStockValueDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema for the whole DataSet is taken from the fresh instance created above.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An identical schema already in the set for this namespace is not added a second
            ' time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' These two in-memory streams hold the new schema's text and, in turn, each
                ' candidate's text.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema is written once and then reread from position 0 for each
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The reused stream is truncated for each candidate so no stale bytes take
                        ' part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs are passed over without
                        ' reading a single byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' This is the same byte-by-byte comparison as in
                            ' GetTypedDataSetSchema. Reaching the end of the first stream means
                            ' the schemas are identical.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returning inside the Try still runs the Finally, which closes both
                            ' streams.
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
            ' Execution reaches this point when the namespace was absent from the set, or when no
            ' candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcAccountStockValueRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This field is set in the constructor, and every accessor uses it to reach its column.
        ''' </summary>
        Private tableAcAccountStockValue As AcAccountStockValueDataTable
        
        ''' <summary>
        ''' The table's NewRowFromBuilder calls this with a builder from that table, so Table is
        ''' already the typed class when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, so each accessor reaches its column without casting
            ' Table again.
            Me.tableAcAccountStockValue = CType(Me.Table,AcAccountStockValueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountStockValueID() As String
            Get
                ' Required columns are cast directly. Reading one that still holds DBNull, as on a
                ' fresh row before its values are set, throws InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountStockValueIDColumn),String)
            End Get
            Set
                ' On a row that is already in the table, the new value is checked at once. A wrong
                ' type, an over-long string or a duplicate ID throws.
                Me(Me.tableAcAccountStockValue.AcAccountStockValueIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value longer than 20 characters is rejected when it is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcFiscalYearID() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcFiscalYearIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcFiscalYearIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted here. No link to YearID or MonthID is checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearMonthID() As Integer
            Get
                Return CType(Me(Me.tableAcAccountStockValue.YearMonthIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.YearMonthIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every ID setter except AcAccountStockValueID and AcAccountStockLinkID enforces a
        ''' 20-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This ID allows up to 40 characters, like the record ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountStockLinkID() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountStockLinkIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcAccountStockLinkIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is a Decimal with no range set, so zero and negative balances are stored
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' Nullable columns turn the cast failure into a StrongTypingException. Check
                ' IsCreateByNull first to avoid it.
                Try 
                    Return CType(Me(Me.tableAcAccountStockValue.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcAccountStockValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountStockValue.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' A Date column holding DBNull cannot be cast, so call IsCreateDateNull before
                    ' reading.
                    Return CType(Me(Me.tableAcAccountStockValue.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcAccountStockValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountStockValue.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountStockValue.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcAccountStockValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountStockValue.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountStockValue.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcAccountStockValue' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountStockValue.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is a required Integer, and this table sets no range or automatic increment for it.
        ''' Whoever writes the row must supply the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcAccountStockValue.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name and description setters accept up to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountStockLinkDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AcAccountStockLinkDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AcAccountStockLinkDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the three account-number properties allows 20 characters, and each of their
        ''' descriptions allows 100.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoStockOpen() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AccountNoStockOpenColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AccountNoStockOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoStockClose() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AccountNoStockCloseColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AccountNoStockCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoStockBalance() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AccountNoStockBalanceColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AccountNoStockBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescriptionStockOpen() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AccountDescriptionStockOpenColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AccountDescriptionStockOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescriptionStockClose() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AccountDescriptionStockCloseColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AccountDescriptionStockCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescriptionStockBalance() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.AccountDescriptionStockBalanceColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.AccountDescriptionStockBalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The table does not check that FiscalYearDateFrom comes before FiscalYearDateTo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiscalYearDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcAccountStockValue.FiscalYearDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.FiscalYearDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiscalYearDateTo() As Date
            Get
                Return CType(Me(Me.tableAcAccountStockValue.FiscalYearDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.FiscalYearDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning Y is accepted, while Yes exceeds the one-character limit and throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsFiscalYear() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.IsFiscalYearColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.IsFiscalYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearID() As Integer
            Get
                Return CType(Me(Me.tableAcAccountStockValue.YearIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.YearIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is stored here, because the column enforces no month range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthID() As Integer
            Get
                Return CType(Me(Me.tableAcAccountStockValue.MonthIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.MonthIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthName() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.MonthNameColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.MonthNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: Jan fits the three-character limit. January throws on assignment, although it
        ''' would fit MonthName's 15 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthNameShort() As String
            Get
                Return CType(Me(Me.tableAcAccountStockValue.MonthNameShortColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.MonthNameShortColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the fiscal year dates, nothing ties the month range to the year range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiscalMonthDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcAccountStockValue.FiscalMonthDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.FiscalMonthDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiscalMonthDateTo() As Date
            Get
                Return CType(Me(Me.tableAcAccountStockValue.FiscalMonthDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcAccountStockValue.FiscalMonthDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This returns True on a fresh row as well, since every column starts as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountStockValue.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' This stores DBNull, which only the four nullable columns accept.
            Me(Me.tableAcAccountStockValue.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this first, and read CreateDate only when it returns False, to avoid the
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountStockValue.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way to clear CreateDate, because the property setter takes a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcAccountStockValue.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns True for a fresh row and after SetEditByNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountStockValue.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Reading EditBy after this throws StrongTypingException until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcAccountStockValue.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, the EditDate getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountStockValue.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' This stores DBNull, which is the only way to clear EditDate, since its setter takes a
        ''' Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcAccountStockValue.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcAccountStockValueRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are fixed in the constructor, and the class offers no setters for
        ''' them.
        ''' </summary>
        Private eventRow As AcAccountStockValueRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's OnRow overrides create this with the row already cast and the action passed
        ''' through from the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcAccountStockValueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' This is the same row the table's event concerns, already typed, so handlers need no
        ''' cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcAccountStockValueRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action is the one the base event reported, for example Add, Change or Delete.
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

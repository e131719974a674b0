'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the one table this DataSet holds. InitClass sets it, and InitVars looks
    ''' it up again by name after a clone, deserialization, XML load or table removal. It becomes
    ''' Nothing when no table of that name is present.
    ''' </summary>
    Private tableAcBIKPISalesTargetYearMonthSalesmanGroupAs As AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, and InitClass sets the same value again through the property. Clone copies it
    ''' by hand so that a mode changed on the source carries over to the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup, so the table, its columns and its
        ' constraints are created as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, so that first Add does
        ' not reach SchemaChanged. SchemaChanged reacts only to removals anyway. The same delegate
        ' serves both the table and the relation collections.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The base constructor is called with constructSchema False, so the branches below rebuild
        ' the schema themselves instead of leaving it to the base.
        MyBase.New(info, context, false)
        ' Binary payload: the base restores the tables. Each typed table's own deserialization
        ' constructor already runs InitVars on its columns, so InitVars(False) refreshes only the
        ' DataSet-level table reference and skips a second column lookup.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early return skips the XML path below, including GetSerializationData, for
            ' binary payloads.
            Return
        End If
        ' XML payload: the schema arrives as a string stored under the "XmlSchema" key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a scratch DataSet. That lets the
        ' named table be rebuilt as the typed table class instead of a plain DataTable before any
        ' data is merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The stored schema may not contain the named table. In that case no typed table is
            ' added, and InitVars later leaves the typed reference as Nothing.
            If (Not (ds.Tables("AcBIKPISalesTargetYearMonthSalesmanGroupAs")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings such as name, prefix and
                ' capacity. It creates no columns; those arrive through the Merge below because
                ' the table names match.
                MyBase.Tables.Add(New AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable(ds.Tables("AcBIKPISalesTargetYearMonthSalesmanGroupAs")))
            End If
            ' The DataSet-level settings (name, prefix, namespace, locale, case sensitivity and
            ' constraint enforcement) are copied from the stored schema before merging, so the
            ' merged result follows them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds every column and table from the scratch
            ' DataSet that this one lacks. preserveChanges is False, so incoming values are not
            ' held back in favour of local changes.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after the merge because only then do the typed table's columns exist
            ' to be looked up by name.
            Me.InitVars
        Else
            ' Without an embedded typed schema, the schema text is applied directly to this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from the serialization info into the schema prepared above. The order
        ' matters: the schema must be in place first.
        Me.GetSerializationData(info, context)
        ' Handlers are attached here by hand because this constructor never goes through InitClass
        ' or the public constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcBIKPISalesTargetYearMonthSalesmanGroupAs() As AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable
        Get
            ' Returns the cached field. This is Nothing if the table was removed or was missing
            ' from a loaded schema, so callers that may see such data should test for it.
            Return Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs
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
            ' Only stores the mode. The base consults the overridden property when this DataSet is
            ' later serialized, to decide whether the schema is written out.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to attach the Hidden serialization attribute. It
            ' returns the very same collection, so changes through either name affect the same
            ' tables.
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
        ' The base calls this override when a derived instance must set up its own schema. It runs
        ' the same setup as the public constructor but attaches no SchemaChanged handler.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema without rows and builds an instance of this class, so
        ' the cast back to the typed DataSet holds.
        Dim cln As ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM = CType(MyBase.Clone,ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM)
        ' Re-reads the clone's table by name. This makes the clone's typed property return its own
        ' table and fills that table's cached column fields.
        cln.InitVars
        ' The mode lives in a private field of this class, so it is copied explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells component-model serialization to skip the Tables collection. The
        ' typed table property, marked Content, covers it instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as for Tables: the Relations collection is not persisted by component-model
        ' serialization.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Same two-path scheme as the deserialization constructor, but reading from an XML reader.
        ' Reset first empties this DataSet, so the typed table is rebuilt from the incoming
        ' document rather than merged into stale tables.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads schema and data together into the scratch DataSet. The typed copy then
            ' receives both through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcBIKPISalesTargetYearMonthSalesmanGroupAs")) Is Nothing) Then
                MyBase.Tables.Add(New AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable(ds.Tables("AcBIKPISalesTargetYearMonthSalesmanGroupAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the typed table added above receives the incoming
            ' columns and rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, data is read into the existing schema. InitVars then
            ' refreshes the cached table and column references in case the read replaced them.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this DataSet's schema into memory and parses it back into an XmlSchema object
        ' model. The two schema-provider methods use it both to compare against a schema set and
        ' to add to one.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this, the reader would start at the end and
        ' find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless overload refreshes both the table reference and the table's column
        ' fields. Clone, the XML load paths and SchemaChanged all use it.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name, so a missing table yields Nothing. A table of that name that
        ' is not of the typed class would make the cast throw InvalidCastException.
        Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs = CType(MyBase.Tables("AcBIKPISalesTargetYearMonthSalesmanGroupAs"),AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable)
        ' Passing False skips the column refresh. The binary deserialization path does this
        ' because the table's own constructor has already bound its columns.
        If (initTable = true) Then
            ' Guards the missing-table case so the column refresh never dereferences Nothing.
            If (Not (Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs) Is Nothing) Then
                Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The DataSet name matches the XmlRoot name declared on the class. Load paths with an
        ' embedded schema overwrite it with the stored name.
        Me.DataSetName = "ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM"
        Me.Prefix = ""
        ' With enforcement on, the primary key and not-null rules defined by the table are checked
        ' as rows are added or changed.
        Me.EnforceConstraints = true
        ' Goes through the overridden property, so the value lands in the private field.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table builds its own columns and constraints in its constructor. Adding it to Tables
        ' is what makes it part of this DataSet and reachable by name in InitVars.
        Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs = New AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable()
        MyBase.Tables.Add(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcBIKPISalesTargetYearMonthSalesmanGroupAs() As Boolean
        ' Private ShouldSerialize method for the typed table property. Returning False tells
        ' component-model serialization not to persist that property's value.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are acted on. After a table or relation leaves this DataSet, the cached
        ' reference could still point at a detached table, so InitVars re-reads it and yields
        ' Nothing if the table is gone. Additions are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the full schema. The returned complex
        ' type is only a wrapper: a sequence holding one any-element in the DataSet's namespace.
        Dim ds As ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM = New ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The complete schema, not the wrapper, is what gets registered in the caller's schema
        ' set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for this target namespace, each one is compared byte by
        ' byte against ours. An identical one means nothing needs to be added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Our schema is serialized once into s1 and reused for every comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated and refilled for each candidate schema, so bytes left from
                    ' an earlier, longer candidate cannot affect the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot be identical, so the byte loop runs only
                    ' for equal lengths.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams one byte at a time while the bytes match, stopping at
                        ' the end of s1 or at the first mismatch. Example: two 800-byte schemas
                        ' that differ at byte index 120 leave s1.Position at 121, not 800, so this
                        ' candidate is not a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A position equal to the length means every byte matched. The identical
                        ' schema is already in the set, so the wrapper is returned without adding
                        ' a duplicate.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed on every way out of the Try, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when the set had nothing for this
        ' namespace. Our schema is then added.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the table's four typed row events. The argument carries the row,
    ''' already cast to the typed row class, together with the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
        
        ''' <summary>
        ''' Cached column objects, one per column. InitClass sets them, and InitVars re-fetches them
        ''' by name, so any field stays Nothing when the table lacks that column.
        ''' </summary>
        Private columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID As Global.System.Data.DataColumn
        
        Private columnAcSalesmanGroupID As Global.System.Data.DataColumn
        
        Private columnYearMonthID As Global.System.Data.DataColumn
        
        Private columnYearID As Global.System.Data.DataColumn
        
        Private columnMonthID As Global.System.Data.DataColumn
        
        Private columnDayOfMonth As Global.System.Data.DataColumn
        
        Private columnMonthName As Global.System.Data.DataColumn
        
        Private columnMonthNameShort As Global.System.Data.DataColumn
        
        Private columnDateFrom As Global.System.Data.DataColumn
        
        Private columnDateTo As Global.System.Data.DataColumn
        
        Private columnSalesTargetAmount As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSalesmanGroupDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. The DataSet's InitVars, the load paths and Merge
            ' all find this table by this exact name, so it must match those lookups.
            Me.TableName = "AcBIKPISalesTargetYearMonthSalesmanGroupAs"
            ' BeginInit and EndInit bracket column and constraint creation as one initialization
            ' step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used when rebuilding from a stored schema. It copies settings from an existing table
            ' but creates no columns; those come later through Merge. The source table must belong
            ' to a DataSet, since its settings are read below.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table set
            ' them differently from its DataSet. Otherwise they stay unset here, and the table
            ' takes them from the DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two cultures with the same name count
            ' as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialization info. InitVars then binds
            ' the cached column fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBIKPISalesTargetYearMonthSalesmanGroupAsIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each ...Column property returns a cached field. The row class reads and writes
                ' its values through these properties, so a Nothing field breaks the matching row
                ' property.
                Return Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSalesmanGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanGroupID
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
        Public ReadOnly Property DayOfMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayOfMonth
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
        Public ReadOnly Property DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTargetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTargetAmount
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
        Public ReadOnly Property AcSalesmanGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. It counts rows in every state, including rows marked
                ' deleted whose deletion has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
            Get
                ' An index out of range throws from Rows. The cast holds because NewRowFromBuilder
                ' creates only typed rows.
                Return CType(Me.Rows(index),AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events. The On... overrides below raise them
        ''' after the base event, and only when there are subscribers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChanging As AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChanged As AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIKPISalesTargetYearMonthSalesmanGroupAsRowDeleting As AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcBIKPISalesTargetYearMonthSalesmanGroupAsRowDeleted As AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcBIKPISalesTargetYearMonthSalesmanGroupAsRow(ByVal row As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
            ' Adds a row obtained from NewAcBIKPISalesTargetYearMonthSalesmanGroupAsRow. Rows.Add
            ' rejects a row that belongs to another table or is already in this one, as well as
            ' one that breaks the key or not-null rules.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcBIKPISalesTargetYearMonthSalesmanGroupAsRow( _
                    ByVal AcBIKPISalesTargetYearMonthSalesmanGroupAsID As String,  _
                    ByVal AcSalesmanGroupID As String,  _
                    ByVal YearMonthID As Integer,  _
                    ByVal YearID As Integer,  _
                    ByVal MonthID As Integer,  _
                    ByVal DayOfMonth As Integer,  _
                    ByVal MonthName As String,  _
                    ByVal MonthNameShort As String,  _
                    ByVal DateFrom As Date,  _
                    ByVal DateTo As Date,  _
                    ByVal SalesTargetAmount As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcSalesmanGroupDesc As String) As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
            ' Creates a detached typed row, fills every column by position, then adds it. All
            ' seventeen values are required by this overload.
            Dim rowAcBIKPISalesTargetYearMonthSalesmanGroupAsRow As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow = CType(Me.NewRow,AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
            ' ItemArray assigns values by position, so this array's order must match the column
            ' order in InitClass. Index 0 is the record ID, 10 the sales target amount and 16 the
            ' group description. Adding or reordering a column means changing both places.
            Dim columnValuesArray() As Object = New Object() {AcBIKPISalesTargetYearMonthSalesmanGroupAsID, AcSalesmanGroupID, YearMonthID, YearID, MonthID, DayOfMonth, MonthName, MonthNameShort, DateFrom, DateTo, SalesTargetAmount, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSalesmanGroupDesc}
            ' CreateDate and EditDate are passed as Date here, so this overload cannot leave them
            ' DBNull. Use SetCreateDateNull or SetEditDateNull after adding if they should be
            ' empty.
            rowAcBIKPISalesTargetYearMonthSalesmanGroupAsRow.ItemArray = columnValuesArray
            ' Constraints are checked at this point. A duplicate record ID or a missing value in a
            ' not-null column makes the add throw, and the row is not kept in the table.
            Me.Rows.Add(rowAcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
            Return rowAcBIKPISalesTargetYearMonthSalesmanGroupAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcBIKPISalesTargetYearMonthSalesmanGroupAsID(ByVal AcBIKPISalesTargetYearMonthSalesmanGroupAsID As String) As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
            ' Searches by the primary key that the unique constraint in InitClass sets up. It
            ' returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {AcBIKPISalesTargetYearMonthSalesmanGroupAsID}),AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds a new instance through CreateInstance and copies the columns.
            ' InitVars then binds the clone's cached column fields to its own columns.
            Dim cln As AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable = CType(MyBase.Clone,AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class means the base's Clone and similar copies produce typed
            ' tables, which the cast in Clone relies on.
            Return New AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. If one is missing, its field stays Nothing and the
            ' matching row property fails when used.
            Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID = MyBase.Columns("AcBIKPISalesTargetYearMonthSalesmanGroupAsID")
            Me.columnAcSalesmanGroupID = MyBase.Columns("AcSalesmanGroupID")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnYearID = MyBase.Columns("YearID")
            Me.columnMonthID = MyBase.Columns("MonthID")
            Me.columnDayOfMonth = MyBase.Columns("DayOfMonth")
            Me.columnMonthName = MyBase.Columns("MonthName")
            Me.columnMonthNameShort = MyBase.Columns("MonthNameShort")
            Me.columnDateFrom = MyBase.Columns("DateFrom")
            Me.columnDateTo = MyBase.Columns("DateTo")
            Me.columnSalesTargetAmount = MyBase.Columns("SalesTargetAmount")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcSalesmanGroupDesc = MyBase.Columns("AcSalesmanGroupDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here defines the ItemArray positions used by
            ' the value-taking add method.
            Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID = New Global.System.Data.DataColumn("AcBIKPISalesTargetYearMonthSalesmanGroupAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID)
            Me.columnAcSalesmanGroupID = New Global.System.Data.DataColumn("AcSalesmanGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanGroupID)
            Me.columnYearMonthID = New Global.System.Data.DataColumn("YearMonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMonthID)
            Me.columnYearID = New Global.System.Data.DataColumn("YearID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearID)
            Me.columnMonthID = New Global.System.Data.DataColumn("MonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthID)
            Me.columnDayOfMonth = New Global.System.Data.DataColumn("DayOfMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayOfMonth)
            Me.columnMonthName = New Global.System.Data.DataColumn("MonthName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthName)
            Me.columnMonthNameShort = New Global.System.Data.DataColumn("MonthNameShort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthNameShort)
            Me.columnDateFrom = New Global.System.Data.DataColumn("DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateFrom)
            Me.columnDateTo = New Global.System.Data.DataColumn("DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTo)
            Me.columnSalesTargetAmount = New Global.System.Data.DataColumn("SalesTargetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTargetAmount)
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
            Me.columnAcSalesmanGroupDesc = New Global.System.Data.DataColumn("AcSalesmanGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanGroupDesc)
            ' Because the unique constraint is created with isPrimaryKey True, the record ID
            ' column also becomes the table's primary key, which Rows.Find in FindBy... depends
            ' on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcBIKPISalesTargetYearMonthSalesmanGroupAs", New Global.System.Data.DataColumn() {Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID}, true))
            ' Not-null and unique restate the key's rules on the column itself, so they hold even
            ' when the key is inspected per column.
            Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID.AllowDBNull = false
            Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID.Unique = true
            Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID.Caption = "Record ID"
            ' MaxLength caps string length per column. For example, a 41-character record ID
            ' exceeds this cap of 40, and a short month name longer than 3 characters exceeds its
            ' cap.
            Me.columnAcBIKPISalesTargetYearMonthSalesmanGroupAsID.MaxLength = 40
            Me.columnAcSalesmanGroupID.AllowDBNull = false
            Me.columnAcSalesmanGroupID.Caption = "Salesman ID"
            Me.columnAcSalesmanGroupID.MaxLength = 20
            Me.columnYearMonthID.AllowDBNull = false
            Me.columnYearMonthID.Caption = "Year Month ID"
            Me.columnYearID.AllowDBNull = false
            Me.columnYearID.Caption = "Year ID"
            Me.columnMonthID.AllowDBNull = false
            Me.columnMonthID.Caption = "Month ID"
            Me.columnDayOfMonth.AllowDBNull = false
            Me.columnDayOfMonth.Caption = "Day Of Month"
            Me.columnMonthName.AllowDBNull = false
            Me.columnMonthName.Caption = "Month Name"
            Me.columnMonthName.MaxLength = 15
            Me.columnMonthNameShort.AllowDBNull = false
            Me.columnMonthNameShort.Caption = "Month Name (Short)"
            Me.columnMonthNameShort.MaxLength = 3
            Me.columnDateFrom.AllowDBNull = false
            Me.columnDateFrom.Caption = "Date From"
            Me.columnDateTo.AllowDBNull = false
            ' SalesTargetAmount is the only not-null column given a default, so a new row starts
            ' at 0 for it. Every other not-null column must be filled before the row is added.
            Me.columnSalesTargetAmount.AllowDBNull = false
            Me.columnSalesTargetAmount.Caption = "Sales Target Amount"
            Me.columnSalesTargetAmount.DefaultValue = CType(0,Decimal)
            ' CreateBy, CreateDate, EditBy and EditDate are the only columns left nullable. Their
            ' row properties come with matching Is...Null and Set...Null methods.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcSalesmanGroupDesc.AllowDBNull = false
            Me.columnAcSalesmanGroupDesc.Caption = "Salesman Name"
            Me.columnAcSalesmanGroupDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcBIKPISalesTargetYearMonthSalesmanGroupAsRow() As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
            ' NewRow returns a detached row built through NewRowFromBuilder. It joins the table
            ' only when passed to Rows.Add or the add method.
            Return CType(Me.NewRow,AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes every row the table creates an instance of the typed row class,
            ' which is what the casts in Item and the event overrides depend on.
            Return New AcBIKPISalesTargetYearMonthSalesmanGroupAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table holds.
            Return GetType(AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event runs first. The typed event is raised only when a handler is
            ' attached, with the row cast to the typed class.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChanged(Me, New AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent(CType(e.Row,AcBIKPISalesTargetYearMonthSalesmanGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a change is applied. Because the base runs first, untyped RowChanging
            ' handlers run ahead of typed ones.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChanging(Me, New AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent(CType(e.Row,AcBIKPISalesTargetYearMonthSalesmanGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for deletions: base event first, then the typed event if anyone
            ' subscribed.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcBIKPISalesTargetYearMonthSalesmanGroupAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcBIKPISalesTargetYearMonthSalesmanGroupAsRowDeleted(Me, New AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent(CType(e.Row,AcBIKPISalesTargetYearMonthSalesmanGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a row is deleted, after the base RowDeleting handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcBIKPISalesTargetYearMonthSalesmanGroupAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcBIKPISalesTargetYearMonthSalesmanGroupAsRowDeleting(Me, New AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent(CType(e.Row,AcBIKPISalesTargetYearMonthSalesmanGroupAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcBIKPISalesTargetYearMonthSalesmanGroupAsRow(ByVal row As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it deleted,
            ' so no pending deletion is kept for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the wrapper type for the table. Its sequence allows inline schema content and
            ' requires diffgram content, and two fixed attributes name the DataSet namespace and
            ' the typed table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM = New ims24220AcBIKPISalesTargetYearMonthSalesmanGroupAsDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first any-element covers the XML Schema namespace. MinOccurs 0 with MaxOccurs
            ' Decimal.MaxValue allows zero or any number of inline schema elements, processed
            ' leniently.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second any-element covers the diffgram namespace and must appear at least once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value comes from a fresh instance of the DataSet, so it follows
            ' whatever namespace InitClass leaves in place.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on, the logic matches GetTypedDataSetSchema: the DataSet's full schema is
            ' added to the set unless a byte-identical one already exists for its target
            ' namespace.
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
                            
                            ' Advances both streams while the bytes agree. Example: for two
                            ' 500-byte schemas that match throughout, s1.Position reaches 500 and
                            ' the wrapper is returned without adding anything.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every way out, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so the DataSet schema is added before the wrapper
            ' type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable_AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChanging(ByVal sender As Object, ByVal e As AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent) Handles Me.AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning typed table. Every property reaches its column object through it.
        ''' </summary>
        Private tableAcBIKPISalesTargetYearMonthSalesmanGroupAs As AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table. The cast holds because only
            ' the typed table creates rows of this class.
            Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs = CType(Me.Table,AcBIKPISalesTargetYearMonthSalesmanGroupAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBIKPISalesTargetYearMonthSalesmanGroupAsID() As String
            Get
                ' For not-null columns, the getter casts directly. If the value is still DBNull,
                ' for example on a new row that has not been filled, the cast throws an
                ' InvalidCastException that is not rewrapped here, unlike the four nullable
                ' columns.
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.AcBIKPISalesTargetYearMonthSalesmanGroupAsIDColumn),String)
            End Get
            Set
                ' The setter writes through the row indexer, which converts the value to the
                ' column's type and applies the table's change events.
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.AcBIKPISalesTargetYearMonthSalesmanGroupAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanGroupID() As String
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.AcSalesmanGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.AcSalesmanGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearMonthID() As Integer
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.YearMonthIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.YearMonthIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearID() As Integer
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.YearIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.YearIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthID() As Integer
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.MonthIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.MonthIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOfMonth() As Integer
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.DayOfMonthColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.DayOfMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthName() As String
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.MonthNameColumn),String)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.MonthNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonthNameShort() As String
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.MonthNameShortColumn),String)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.MonthNameShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateFrom() As Date
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.DateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.DateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateTo() As Date
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.DateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.DateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTargetAmount() As Decimal
            Get
                ' A fresh row reads 0 here because of the column default set in InitClass.
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.SalesTargetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.SalesTargetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' For the nullable CreateBy column, an InvalidCastException from a DBNull
                    ' value is rewrapped as StrongTypingException naming the column. Calling
                    ' IsCreateByNull first avoids it.
                    Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcBIKPISalesTargetYearMonthSalesmanGroupA"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Same rewrapping for CreateDate. A DBNull date cannot become a Date, so check
                    ' IsCreateDateNull before reading.
                    Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcBIKPISalesTargetYearMonthSalesmanGro"& _ 
                            "upAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Same rewrapping for EditBy. Check IsEditByNull first on rows that have never
                    ' been edited.
                    Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcBIKPISalesTargetYearMonthSalesmanGroupAs'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Same rewrapping for EditDate. Check IsEditDateNull first.
                    Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcBIKPISalesTargetYearMonthSalesmanGroupA"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is not nullable, so a DBNull here surfaces as a plain
                ' InvalidCastException.
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.AcSalesmanGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.AcSalesmanGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' Tests the stored value for DBNull without casting it, so it is the way to read this
            ' column without risking the getter's exception.
            Return Me.IsNull(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Stores DBNull. This is allowed only because the column permits nulls; the same call
            ' on a not-null column would fail.
            Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcBIKPISalesTargetYearMonthSalesmanGroupAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcBIKPISalesTargetYearMonthSalesmanGroupAsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured once at construction and exposed read-only, so handlers
        ''' cannot swap them.
        ''' </summary>
        Private eventRow As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row arrives already cast by the table's On... overrides. The action is passed
            ' through unchanged from the base event.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcBIKPISalesTargetYearMonthSalesmanGroupAsRow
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

' Holds an in-memory, strongly typed copy of one table of scheduled promotion rows, keyed by a
' string ID, along with typed row, event-argument and delegate types for that table. A fresh
' DataSet builds its schema through InitClass: the table, twelve columns, a primary key, and null
' and length limits. Instances made by cloning or deserialization instead re-bind their cached
' table and column fields through InitVars, and typed row properties read through those cached
' column fields, so InitVars must have run before any row is touched. The serialization
' constructor and ReadXmlSerializable rebuild the typed table from a scratch untyped DataSet and
' merge the data in. The two shared schema methods give XmlSerializer a wrapper type and add the
' DataSet schema to the caller's schema set unless the byte comparison finds a matching one.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it on a fresh instance; InitVars
    ''' sets it by name lookup elsewhere. It is Nothing whenever Tables holds no table with that
    ''' name, for example right after Reset removes it.
    ''' </summary>
    Private tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM As Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. Clone copies it by hand because it
    ''' is a plain field rather than part of the schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Builds the full schema from scratch, then subscribes to Tables and Relations so that
        ' later removals re-run InitVars.
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table and its constraints are set up as
        ' one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' A single handler instance serves both collections. SchemaChanged only acts on Remove
        ' actions, so the Add performed by InitClass above would not have re-bound anything even
        ' if the handler had been attached earlier.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false keeps the base DataSet from building the schema itself; the branches below
        ' decide how the schema and data are restored.
        MyBase.New(info, context, false)
        ' In the binary format the base has already restored the tables, and the typed table's own
        ' serialization constructor binds its columns. So only the DataSet-level table field is
        ' re-bound here, which is why InitVars is called with false.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XSD string under the "XmlSchema" key and is read for both of
        ' the modes below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is loaded into a scratch untyped DataSet first, so that
        ' its table can be wrapped in the typed table class rather than added as a plain
        ' DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is wrapped only if the schema defines it under the expected name;
            ' otherwise no typed table is added and the cached field stays Nothing after InitVars.
            If (Not (ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoM")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings and adds no columns;
                ' the Merge call below supplies the columns and rows.
                MyBase.Tables.Add(New Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable(ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoM")))
            End If
            ' DataSet-level settings are copied from the scratch DataSet before merging, so that
            ' names, namespace, locale and case rules match the incoming tables during the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false and MissingSchemaAction.Add lets the merge create, in the
            ' empty typed table, every column that the scratch table has.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs with initTable true, so both the table field and every column field of the
            ' typed table are bound once the merge has created the columns.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema string is read straight into this instance instead of
            ' going through a scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema exists, because rows can only be loaded into
        ' columns that are already present.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached last, to keep the cached fields in step with tables or
        ' relations that are removed later.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Acvw_popAcPromotionBuyAndFreePlanSchPromoM() As Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable
        Get
            Return Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM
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
            Me._schemaSerializationMode = value
        End Set
    End Property
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this class, but that instance's
        ' cached fields are not yet bound.
        Dim cln As ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM = CType(MyBase.Clone,ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM)
        ' Binds the clone's table and column fields to the copied schema; without this, the typed
        ' property and typed row accessors on the clone would see Nothing.
        cln.InitVars
        ' The serialization mode is not part of the copied schema, so it is carried over
        ' explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returns false so the designer never writes out the Tables collection; InitClass rebuilds
        ' it on construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returns false for the same reason as ShouldSerializeTables; this DataSet defines no
        ' relations of its own.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table that InitClass added. That removal fires SchemaChanged, which
            ' sets the cached field to Nothing, so re-adding a table with the same name below does
            ' not collide.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet receives both the inline schema and the rows, which are then
            ' moved across by Merge.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoM")) Is Nothing) Then
                ' Wraps the scratch table's settings in the typed table class. As in the
                ' serialization constructor, its columns arrive only with the Merge call.
                MyBase.Tables.Add(New Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable(ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoM")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Copies columns and rows into the typed table. preserveChanges is false, so incoming
            ' values replace any values already present.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the typed table and columns that
            ' already exist from InitClass.
            Me.ReadXml(reader)
            ' Re-binds the fields in case reading the XML replaced or removed schema objects.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the current schema as XSD into memory, then parses it back into an XmlSchema
        ' object for the XML serialization infrastructure.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; without this the reader would start at the end of the written schema
        ' and find nothing to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name each time instead of trusting the old reference. The cast
        ' throws if a table with that name exists but is not the typed class.
        Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM = CType(MyBase.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoM"),Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable)
        ' initTable false is used only on the binary deserialization path, where the typed table
        ' binds its own columns.
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM) Is Nothing) Then
                Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM"
        Me.Prefix = ""
        ' With constraints enforced, the primary key and the non-null rules defined by the table
        ' are checked as rows are added or edited.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the typed table and keeps a direct reference, so InitVars is not needed on this
        ' path.
        Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM = New Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcPromotionBuyAndFreePlanSchPromoM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to obtain the namespace and schema, so each call pays
        ' for a full InitClass.
        Dim ds As ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM = New ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wrapper type is a sequence holding a single wildcard element in the DataSet's
        ' namespace; the real structure comes from the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Serializes and reparses the current schema so it can be compared against, or added to,
        ' the caller's schema set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison only runs when xs already has schemas for this target namespace; otherwise
        ' the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds the bytes of this DataSet's schema and is written once; each candidate
                ' schema from xs is written into s2 in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 before each candidate, so bytes left over from the previous
                    ' candidate cannot pad out the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas whose serialized lengths differ are skipped without a byte-by-byte
                    ' pass. For example, a 900-byte candidate against an 880-byte s1 moves
                    ' straight on to the next candidate.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because writing left their positions at the
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams together and stops either at the end of s1 or at
                        ' the first comparison that is not equal.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the loop has consumed all of s1, the candidate counts as already
                        ' present, so the wrapper type is returned and xs is left unchanged.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block also runs on the early Return inside the loop, so both memory
                ' streams are closed on every exit path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no candidate passed the comparison. The schema is
        ' then registered so the wrapper's wildcard can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the four typed row events that the table raises; the argument
    ''' carries the typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
        
        ''' <summary>
        ''' The twelve column fields below are set in InitClass on a fresh table, and by InitVars
        ''' after cloning or deserialization. Row properties reach their columns through these
        ''' fields, so a Nothing field breaks the matching row property.
        ''' </summary>
        Private columnAcPromotionBuyAndFreePlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanSchPromoMDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanID As Global.System.Data.DataColumn
        
        Private columnSchPromoStartDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEndDate As Global.System.Data.DataColumn
        
        Private columnSchPromoIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnSchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnSchConfirmBy As Global.System.Data.DataColumn
        
        Private columnSchConfirmDate As Global.System.Data.DataColumn
        
        Private columnSchIsCanceled As Global.System.Data.DataColumn
        
        Private columnSchCancelBy As Global.System.Data.DataColumn
        
        Private columnSchCancelDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass so that the columns and the primary-key constraint
            ' are created on a table that already has its final name.
            MyBase.New
            Me.TableName = "Acvw_popAcPromotionBuyAndFreePlanSchPromoM"
            ' BeginInit and EndInit bracket column and constraint setup so the table treats it as
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used when wrapping a table read from a schema. It deliberately adds no columns;
            ' Merge supplies them afterwards.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' overrides its own DataSet's value, so inherited settings stay inherited once this
            ' table joins the typed DataSet. table.DataSet is dereferenced, so the source table
            ' must belong to a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and minimum capacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Binary deserialization path: the base restores columns and rows, and InitVars then
            ' binds the typed column fields that row properties rely on.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each ...Column property returns the cached field, which is Nothing until
                ' InitClass or InitVars has run on this table.
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoIsAllDayEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoIsAllDayEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsConfirmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Uses Rows.Count, so rows marked Deleted but not yet removed by AcceptChanges are
                ' still counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
            Get
                ' Indexes Rows by position and casts. An index outside 0 to Count-1 fails inside
                ' Rows, and the cast holds because NewRowFromBuilder only creates typed rows.
                Return CType(Me.Rows(index),Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, and only when at least one handler is
        ''' attached; the other three events follow the same pattern.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChanging As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChanged As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowDeleting As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowDeleted As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow(ByVal row As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
            ' The row should come from NewAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow on this
            ' table. Rows.Add applies the key, null and length rules when it adds the row.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow( _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMDesc As String,  _
                    ByVal AcPromotionBuyAndFreePlanID As String,  _
                    ByVal SchPromoStartDate As Date,  _
                    ByVal SchPromoEndDate As Date,  _
                    ByVal SchPromoIsAllDayEvent As String,  _
                    ByVal SchIsConfirmed As String,  _
                    ByVal SchConfirmBy As String,  _
                    ByVal SchConfirmDate As Date,  _
                    ByVal SchIsCanceled As String,  _
                    ByVal SchCancelBy As String,  _
                    ByVal SchCancelDate As Date) As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
            ' Gets a detached typed row from this table; the cast holds because NewRowFromBuilder
            ' returns the typed class.
            Dim rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow = CType(Me.NewRow,Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
            ' Values must be in InitClass column order: three IDs and description, two schedule
            ' dates, three flags and people fields interleaved, and the two cancel fields last.
            ' The date parameters are Date values, so this overload always stores dates in
            ' SchConfirmDate and SchCancelDate; SetSchConfirmDateNull and SetSchCancelDateNull can
            ' clear them afterwards.
            Dim columnValuesArray() As Object = New Object() {AcPromotionBuyAndFreePlanSchPromoMID, AcPromotionBuyAndFreePlanSchPromoMDesc, AcPromotionBuyAndFreePlanID, SchPromoStartDate, SchPromoEndDate, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate}
            ' Column limits apply as each value lands. For example, a 41-character first ID
            ' exceeds MaxLength 40 and is rejected, as is a two-character value for any of the
            ' one-character flag columns.
            rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow.ItemArray = columnValuesArray
            ' A second row with an existing AcPromotionBuyAndFreePlanSchPromoMID fails here under
            ' the unique primary key, so no duplicate reaches the table.
            Me.Rows.Add(rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
            Return rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionBuyAndFreePlanSchPromoMID(ByVal AcPromotionBuyAndFreePlanSchPromoMID As String) As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
            ' Looks up through the primary key set in InitClass. It returns Nothing when no row
            ' has that ID; the key is compared under the table's case-sensitivity setting.
            Return CType(Me.Rows.Find(New Object() {AcPromotionBuyAndFreePlanSchPromoMID}),Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies structure only, through CreateInstance. InitVars then binds
            ' the copy's column fields to its own columns rather than this table's.
            Dim cln As Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable = CType(MyBase.Clone,Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a new empty table of the same kind, such as
            ' during Clone or Copy, so the result is the typed class.
            Return New Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. A column missing from the current schema
            ' leaves its field Nothing, and any row property that uses it then fails.
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMDesc")
            Me.columnAcPromotionBuyAndFreePlanID = MyBase.Columns("AcPromotionBuyAndFreePlanID")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnSchIsConfirmed = MyBase.Columns("SchIsConfirmed")
            Me.columnSchConfirmBy = MyBase.Columns("SchConfirmBy")
            Me.columnSchConfirmDate = MyBase.Columns("SchConfirmDate")
            Me.columnSchIsCanceled = MyBase.Columns("SchIsCanceled")
            Me.columnSchCancelBy = MyBase.Columns("SchCancelBy")
            Me.columnSchCancelDate = MyBase.Columns("SchCancelDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the value array of the
            ' AddAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow overload. MappingType.Element
            ' writes each column as a child element in XML.
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMID)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc)
            Me.columnAcPromotionBuyAndFreePlanID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanID)
            Me.columnSchPromoStartDate = New Global.System.Data.DataColumn("SchPromoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoStartDate)
            Me.columnSchPromoEndDate = New Global.System.Data.DataColumn("SchPromoEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEndDate)
            Me.columnSchPromoIsAllDayEvent = New Global.System.Data.DataColumn("SchPromoIsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoIsAllDayEvent)
            Me.columnSchIsConfirmed = New Global.System.Data.DataColumn("SchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsConfirmed)
            Me.columnSchConfirmBy = New Global.System.Data.DataColumn("SchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmBy)
            Me.columnSchConfirmDate = New Global.System.Data.DataColumn("SchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmDate)
            Me.columnSchIsCanceled = New Global.System.Data.DataColumn("SchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsCanceled)
            Me.columnSchCancelBy = New Global.System.Data.DataColumn("SchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelBy)
            Me.columnSchCancelDate = New Global.System.Data.DataColumn("SchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelDate)
            ' The constraint's final argument marks the ID column as the table's primary key. That
            ' key is what Rows.Find uses in FindByAcPromotionBuyAndFreePlanSchPromoMID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcPromotionBuyAndFreePlanSchPromoM", New Global.System.Data.DataColumn() {Me.columnAcPromotionBuyAndFreePlanSchPromoMID}, true))
            ' Setting Unique repeats the uniqueness already implied by the primary-key constraint
            ' above.
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.Unique = true
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.MaxLength = 40
            ' All columns reject DBNull except SchConfirmBy, SchConfirmDate, SchCancelBy and
            ' SchCancelDate. Those four are the only ones with Is...Null and Set...Null helpers on
            ' the row.
            Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMDesc.MaxLength = 100
            Me.columnAcPromotionBuyAndFreePlanID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanID.MaxLength = 40
            Me.columnSchPromoStartDate.AllowDBNull = false
            Me.columnSchPromoEndDate.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.AllowDBNull = false
            ' The three flag columns each hold at most one character; the confirm and cancel
            ' person columns allow up to 20.
            Me.columnSchPromoIsAllDayEvent.MaxLength = 1
            Me.columnSchIsConfirmed.AllowDBNull = false
            Me.columnSchIsConfirmed.MaxLength = 1
            Me.columnSchConfirmBy.MaxLength = 20
            Me.columnSchIsCanceled.AllowDBNull = false
            Me.columnSchIsCanceled.MaxLength = 1
            Me.columnSchCancelBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow() As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
            ' The new row is detached and its columns start as DBNull. Every non-null column must
            ' be assigned before the row is added while constraints are enforced.
            Return CType(Me.NewRow,Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow create the typed row class; the casts elsewhere in this table depend on
            ' it.
            Return New Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which uses it when it needs to create
            ' typed row arrays.
            Return GetType(Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, so DataTable RowChanged handlers fire before the typed
            ' event, which passes the same row and action.
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangedEvent) Is Nothing) Then
                ' The row is cast to the typed class, which is safe because this table only ever
                ' creates typed rows.
                RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChanged(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed. An exception thrown by a handler propagates out
            ' of the base change operation.
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChanging(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after a deletion; the row is then in the Deleted state, so reading its current
            ' values fails.
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowDeleted(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before deletion while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowDeleting(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcPromotionBuyAndFreePlanSchPromoMRow(ByVal row As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted, so the removal does not show up as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM = New ims30590PopAcPromotionBuyAndFreePlanSchPromoMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This wildcard, with MinOccurs 0 and unbounded MaxOccurs, admits the inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This wildcard, with MinOccurs 1, requires the diffgram section that carries the
            ' rows.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the typed table class name, so a
            ' reader can tell which table type the XML describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here the method uses the same register-unless-matched logic as
            ' GetTypedDataSetSchema, built on a throwaway DataSet instance.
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
                        ' Truncates s2 for each candidate schema so earlier bytes do not affect
                        ' the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal serialized lengths rule out a candidate without a byte-by-byte
                        ' pass.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte pairs, stopping at the end of s1 or at the first
                            ' comparison that is not equal.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Once all of s1 has been consumed, the schema is treated as already
                            ' present and xs is not modified.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return, so both streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the schema when no existing candidate passed the comparison or the namespace
            ' was absent.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once at construction so each property can reach its
        ''' column fields without looking the table up again.
        ''' </summary>
        Private tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM As Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose builder created this row, which for this class is always
            ' the typed table, so the cast holds.
            Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM = CType(Me.Table,Acvw_popAcPromotionBuyAndFreePlanSchPromoMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanSchPromoMID() As String
            Get
                ' Non-null columns are cast directly with no DBNull handling. Reading one on a new
                ' row before it is assigned fails with the cast error, not a
                ' StrongTypingException.
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.AcPromotionBuyAndFreePlanSchPromoMIDColumn),String)
            End Get
            Set
                ' The setter assigns through the base indexer, so the column's MaxLength and null
                ' rules apply here.
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.AcPromotionBuyAndFreePlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.AcPromotionBuyAndFreePlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.AcPromotionBuyAndFreePlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.AcPromotionBuyAndFreePlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.AcPromotionBuyAndFreePlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                ' The schedule start and end dates are non-null Date columns and follow the same
                ' direct-cast pattern as the ID getters.
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    ' SchConfirmBy may be DBNull; casting DBNull to String raises
                    ' InvalidCastException, which the Catch block turns into a
                    ' StrongTypingException naming the column.
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast error is kept as the inner exception. Callers should test
                    ' IsSchConfirmByNull before reading to avoid this path.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'Acvw_popAcPromotionBuyAndFreePlanSchP"& _ 
                            "romoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    ' The same DBNull guard as SchConfirmBy, applied to a nullable Date column;
                    ' check IsSchConfirmDateNull first.
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'Acvw_popAcPromotionBuyAndFreePlanSch"& _ 
                            "PromoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                ' SchIsCanceled is non-null, so unlike the cancel person and date below, it has no
                ' DBNull guard.
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    ' SchCancelBy is nullable; DBNull makes the cast fail, and that failure is
                    ' rethrown as StrongTypingException.
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'Acvw_popAcPromotionBuyAndFreePlanSchPr"& _ 
                            "omoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    ' SchCancelDate is nullable, so its getter wraps the cast the same way;
                    ' IsSchCancelDateNull avoids the exception.
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'Acvw_popAcPromotionBuyAndFreePlanSchP"& _ 
                            "romoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            ' Tests the column through the cached column field; this is the safe check to make
            ' before calling the SchConfirmBy getter.
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            ' Stores DBNull; this is accepted because the column allows nulls, unlike the non-null
            ' columns, which have no such helper.
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmDateNull() As Boolean
            ' Returns True when no confirmation date is stored; the SchConfirmDate getter would
            ' throw in that case.
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmDateNull()
            ' Clears the confirmation date, for example after the value-array Add overload has
            ' stored a placeholder date.
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelByNull() As Boolean
            ' Null test for the cancel person column; check it before calling the SchCancelBy
            ' getter.
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelByNull()
            ' Stores DBNull in the nullable cancel person column.
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelDateNull() As Boolean
            ' Null test for the cancel date column; check it before calling the SchCancelDate
            ' getter.
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelDateNull()
            ' Clears the cancel date; the value-array Add overload cannot store DBNull here
            ' because its parameter is a Date.
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoM.SchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcPromotionBuyAndFreePlanSchPromoMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and exposed read-only, so handlers all see the same row.
        ''' </summary>
        Private eventRow As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
        
        ''' <summary>
        ''' The DataRowAction copied from the underlying DataRowChangeEventArgs, such as Add, Change
        ''' or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow, ByVal action As Global.System.Data.DataRowAction)
            ' The table's OnRow... overrides build one instance per raised event, wrapping the row
            ' and action they received.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcPromotionBuyAndFreePlanSchPromoMRow
            Get
                ' The typed row being changed or deleted; in the Deleted event its current values
                ' can no longer be read.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells handlers which operation caused the event, since the four events share
                ' this argument type.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

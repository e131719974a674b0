' Holds a dataset with two tables, AcSLTFillingM and AcSLTFillingD, and exposes each through a
' typed property backed by a cached field. Every way of building an instance (new, binary or XML
' deserialization, XML reading, Clone) ends by pointing those cached fields at the tables stored
' in the base Tables collection. A CollectionChanged handler on Tables and Relations repeats that
' binding whenever something is removed. GetSchemaSerializable turns the current schema into an
' XmlSchema object. The shared GetTypedDataSetSchema registers that schema in a schema set unless
' it finds a byte-identical copy already there. The nested AcSLTFillingMDataTable keeps one
' DataColumn field per column and returns each one through a read-only Column property.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22490AcSLTFillingMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims22490AcSLTFillingMDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "AcSLTFillingM" in the base Tables collection. InitVars
    ''' reassigns it by name, so it becomes Nothing when no table of that name is present.
    ''' </summary>
    Private tableAcSLTFillingM As AcSLTFillingMDataTable
    
    ''' <summary>
    ''' Cached reference to the table named "AcSLTFillingD". It follows the same rule as the field
    ''' above: InitVars rebinds it by name, and it is Nothing when that table is missing.
    ''' </summary>
    Private tableAcSLTFillingD As AcSLTFillingDDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. Because it lives in a private field,
    ''' Clone has to copy it explicitly. InitClass also sets it to IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' A new instance gets its schema entirely from InitClass, not from the base constructor.
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so both tables are added inside one
        ' initialization block of the base DataSet.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added both tables. Those additions
        ' therefore never reach SchemaChanged, which in any case reacts only to removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base DataSet not to rebuild the schema from the serialization
        ' data itself. This constructor does that work in the two branches below.
        MyBase.New(info, context, false)
        ' In binary format the base constructor has already restored the tables, including their
        ' typed classes. InitVars(false) only rebinds the two cached fields and skips each table's
        ' own InitVars, because the tables' deserialization constructor already called it.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path keeps the schema as a string under the key "XmlSchema". It is read before
        ' the mode is checked, because both branches below need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a plain DataSet. Each known table is
        ' then wrapped in its typed class and added here before Merge, so the merged columns land
        ' in the typed tables rather than in new untyped ones.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A missing table is simply skipped. Its cached field then ends up Nothing after
            ' InitVars, and the matching typed property returns Nothing.
            If (Not (ds.Tables("AcSLTFillingM")) Is Nothing) Then
                ' The copying constructor carries over table-level settings only. The columns come
                ' in later through the Merge call with MissingSchemaAction.Add.
                MyBase.Tables.Add(New AcSLTFillingMDataTable(ds.Tables("AcSLTFillingM")))
            End If
            If (Not (ds.Tables("AcSLTFillingD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSLTFillingDDataTable(ds.Tables("AcSLTFillingD")))
            End If
            ' Dataset-level settings are copied from the parsed schema before Merge runs, so the
            ' merge happens under the same case sensitivity, locale and constraint setting as the
            ' source.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add adds any columns,
            ' tables or relations from the schema that this instance lacks. This is what fills in
            ' the empty typed tables added above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars rebinds both cached fields and also calls InitVars on
            ' each typed table found, so their column fields match the merged columns.
            Me.InitVars
        Else
            ' For any mode other than IncludeSchema, the schema string is read straight into this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema is in place. Running this before either
        ' branch would leave no columns to load the values into.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made during deserialization never
        ' reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSLTFillingM() As AcSLTFillingMDataTable
        Get
            ' Returns the cached field, not a fresh lookup. It is Nothing whenever InitVars found
            ' no table named "AcSLTFillingM".
            Return Me.tableAcSLTFillingM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSLTFillingD() As AcSLTFillingDDataTable
        Get
            ' Returns the cached field for "AcSLTFillingD". It is Nothing under the same condition
            ' as the header table.
            Return Me.tableAcSLTFillingD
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
        ' The base Clone copies the schema without any rows.
        Dim cln As ims22490AcSLTFillingMDM = CType(MyBase.Clone,ims22490AcSLTFillingMDM)
        ' InitVars points the copy's cached fields at the tables in the copy's own collection.
        ' Without it those fields could refer to tables that the copy no longer holds.
        cln.InitVars
        ' This value lives in a private field that the base Clone does not carry over, so it is
        ' copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the designer from writing the Tables collection out as code.
        ' InitClass recreates both tables on construction instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning false keeps Relations out of designer-written code for the same reason.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Used when the set is read back through XML serialization. The mode is detected from the
        ' reader's content, not from this instance's SchemaSerializationMode.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and relations first, so the tables rebuilt below
            ' start from an empty collection.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, schema and data, goes into a plain DataSet first. The typed
            ' tables and Merge then pull it in exactly as the deserialization constructor does.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcSLTFillingM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSLTFillingMDataTable(ds.Tables("AcSLTFillingM")))
            End If
            If (Not (ds.Tables("AcSLTFillingD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSLTFillingDDataTable(ds.Tables("AcSLTFillingD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies both the schema and the rows from the temporary DataSet into the typed
            ' tables added just before.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds both fields and each table's column fields once the merged schema is in
            ' place.
            Me.InitVars
        Else
            ' For any mode other than IncludeSchema, the XML is read into the existing typed
            ' schema and the fields are rebound afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Serializes the schema into memory and parses it back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing. Otherwise the reader starts at the end and
        ' finds no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Full rebind: both dataset fields plus the column fields of every typed table that is
        ' present.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name in the base collection. A missing name yields Nothing. A
        ' table of that name that is not an AcSLTFillingMDataTable makes CType throw an
        ' InvalidCastException.
        Me.tableAcSLTFillingM = CType(MyBase.Tables("AcSLTFillingM"),AcSLTFillingMDataTable)
        ' initTable is false only on the binary deserialization path, where each table has already
        ' run its own InitVars.
        If (initTable = true) Then
            If (Not (Me.tableAcSLTFillingM) Is Nothing) Then
                Me.tableAcSLTFillingM.InitVars
            End If
        End If
        ' Same lookup and cast rules as the header table, applied to "AcSLTFillingD".
        Me.tableAcSLTFillingD = CType(MyBase.Tables("AcSLTFillingD"),AcSLTFillingDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSLTFillingD) Is Nothing) Then
                Me.tableAcSLTFillingD.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the dataset name, prefix, constraint enforcement and serialization mode before any
        ' table is added.
        Me.DataSetName = "ims22490AcSLTFillingMDM"
        Me.Prefix = ""
        ' With EnforceConstraints true, any constraints defined on the tables are checked as rows
        ' change, not deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's default constructor sets its TableName and builds its columns. That name is
        ' what InitVars later uses to find it again.
        Me.tableAcSLTFillingM = New AcSLTFillingMDataTable()
        MyBase.Tables.Add(Me.tableAcSLTFillingM)
        Me.tableAcSLTFillingD = New AcSLTFillingDDataTable()
        MyBase.Tables.Add(Me.tableAcSLTFillingD)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSLTFillingM() As Boolean
        ' Follows the ShouldSerialize-plus-property-name pattern, so designers skip writing
        ' AcSLTFillingM out as code.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSLTFillingD() As Boolean
        ' Same ShouldSerialize pattern for AcSLTFillingD.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only a Remove triggers a rebind; the paths that add tables set the fields or call
        ' InitVars themselves. For example, removing "AcSLTFillingD" from Tables leaves
        ' tableAcSLTFillingD as Nothing, so the AcSLTFillingD property stops returning the removed
        ' table.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text, since this method is
        ' shared and has no instance of its own.
        Dim ds As ims22490AcSLTFillingMDM = New ims22490AcSLTFillingMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is serialized and
        ' compared byte by byte with this dataset's schema. A match returns early, so an identical
        ' schema is not added a second time.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate schema, so it is emptied before each write
                    ' to avoid comparing leftover bytes.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas with different byte lengths are skipped without a byte comparison.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams one byte at a time while the bytes agree. For two
                        ' 1200-byte schemas that first differ at index 40, the loop stops with
                        ' s1.Position at 41, so the position test below fails and the next
                        ' candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The method then returns the
                        ' type without adding the schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit: the early return, a
                ' normal end of the loop, or an exception.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent, or when no stored schema matched. The dataset's
        ' schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSLTFillingMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSLTFillingMRow)
        
        ''' <summary>
        ''' Each of these fields holds the DataColumn for one column and is returned as is by its
        ''' matching Column property. A field that is never assigned stays Nothing.
        ''' </summary>
        Private columnAcSLTFillingMID As Global.System.Data.DataColumn
        
        Private columnAcSLTFillingMDesc As Global.System.Data.DataColumn
        
        Private columnAcSLTFillingProfileID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsSubmit As Global.System.Data.DataColumn
        
        Private columnIsRevisedCopy As Global.System.Data.DataColumn
        
        Private columnTaxSLTRegistrationNo As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnTaxableDateFrom As Global.System.Data.DataColumn
        
        Private columnTaxableDateTo As Global.System.Data.DataColumn
        
        Private columnReturnAndPaymentDueDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These SST02 fields mostly come in TaxableAmount and TaxAmount pairs that share a prefix.
        ''' Their names are kept as they stand.
        ''' </summary>
        Private columnSST02_11a_SL5_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11a_SL5_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11b_SL10_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11b_SL10_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11c_SV6_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11c_SV6_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11e_SVT_Unit As Global.System.Data.DataColumn
        
        Private columnSST02_11e_SVT_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_12 As Global.System.Data.DataColumn
        
        Private columnSST02_13 As Global.System.Data.DataColumn
        
        Private columnSST02_14 As Global.System.Data.DataColumn
        
        Private columnSST02_15_PenaltyRate As Global.System.Data.DataColumn
        
        Private columnSST02_15 As Global.System.Data.DataColumn
        
        Private columnSST02_16 As Global.System.Data.DataColumn
        
        Private columnSST02_17_PerLitre_Amount As Global.System.Data.DataColumn
        
        Private columnSST02_17_PerLitre_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_17_PerLitre_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_17_PerKG_Amount As Global.System.Data.DataColumn
        
        Private columnSST02_17_PerKG_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_17_PerKG_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_17_AdVolerum_Rate As Global.System.Data.DataColumn
        
        Private columnSST02_17_AdVolerum_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_17_AdVolerum_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_18a As Global.System.Data.DataColumn
        
        Private columnSST02_18b_1 As Global.System.Data.DataColumn
        
        Private columnSST02_18b_2 As Global.System.Data.DataColumn
        
        Private columnSST02_18b_3_1 As Global.System.Data.DataColumn
        
        Private columnSST02_18b_3_2 As Global.System.Data.DataColumn
        
        Private columnSST02_18b_3_3 As Global.System.Data.DataColumn
        
        Private columnSST02_19 As Global.System.Data.DataColumn
        
        Private columnSST02_20 As Global.System.Data.DataColumn
        
        Private columnSST02_21 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Declarant details are held as separate columns next to the tax lines.
        ''' </summary>
        Private columnDeclarationDate As Global.System.Data.DataColumn
        
        Private columnDeclarantName As Global.System.Data.DataColumn
        
        Private columnDeclarantIdentityNumber As Global.System.Data.DataColumn
        
        Private columnDeclarantDesignation As Global.System.Data.DataColumn
        
        Private columnDeclarantPhoneNo As Global.System.Data.DataColumn
        
        Private columnSST02_B1_08_TotalAmount As Global.System.Data.DataColumn
        
        Private columnSST02_B1_09_TotalAmount As Global.System.Data.DataColumn
        
        Private columnSST02_B1_10_TotalAmount As Global.System.Data.DataColumn
        
        Private columnSST02_B1_TotalAmount As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The create and edit fields and Stamp sit together as a group, apart from the form's
        ''' numbered lines.
        ''' </summary>
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcJournalEntryMID As Global.System.Data.DataColumn
        
        Private columnAcSLTFillingProfileDesc As Global.System.Data.DataColumn
        
        Private columnFillingDateFrom As Global.System.Data.DataColumn
        
        Private columnFillingDateTo As Global.System.Data.DataColumn
        
        Private columnFillingStatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' More SST02 column fields are declared after the bookkeeping group. Each is still reached
        ''' only through its own Column property.
        ''' </summary>
        Private columnSST02_18c3 As Global.System.Data.DataColumn
        
        Private columnSST02_13_b As Global.System.Data.DataColumn
        
        Private columnSST02_13_c As Global.System.Data.DataColumn
        
        Private columnSST02_13A As Global.System.Data.DataColumn
        
        Private columnSST02_11d_SV8_TaxableAmount As Global.System.Data.DataColumn
        
        Private columnSST02_11d_SV8_TaxAmount As Global.System.Data.DataColumn
        
        Private columnSST02_13_d As Global.System.Data.DataColumn
        
        Private columnSST02_18c1 As Global.System.Data.DataColumn
        
        Private columnSST02_18c2 As Global.System.Data.DataColumn
        
        Private columnSST02_18d As Global.System.Data.DataColumn
        
        Private columnSST02_18e As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, because the dataset's InitVars finds this table
            ' by that name.
            Me.TableName = "AcSLTFillingM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its own dataset. Otherwise this table keeps following the dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two separate CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity carries over the source's pre-sized row storage.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialization data. InitVars then
            ' rebinds the column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its stored DataColumn directly, so callers can use a column
        ''' without a string lookup. The result is Nothing if the field was never assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSLTFillingMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSLTFillingMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSLTFillingMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSLTFillingMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSLTFillingProfileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSLTFillingProfileID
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
        Public ReadOnly Property IsSubmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSubmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRevisedCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRevisedCopy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxSLTRegistrationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxSLTRegistrationNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReturnAndPaymentDueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnAndPaymentDueDate
            End Get
        End Property
        
        ''' <summary>
        ''' The SST02 Column properties follow the same pattern, returning one field each and not
        ''' deriving or computing any value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11a_SL5_TaxableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11a_SL5_TaxableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11a_SL5_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11a_SL5_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11b_SL10_TaxableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11b_SL10_TaxableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11b_SL10_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11b_SL10_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11c_SV6_TaxableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11c_SV6_TaxableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11c_SV6_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11c_SV6_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11e_SVT_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11e_SVT_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_11e_SVT_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_11e_SVT_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_15_PenaltyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_15_PenaltyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_16
            End Get
        End Property
        
        ''' <summary>
        ''' The per-litre and per-kilogram Column properties are plain getters as well. Any relation
        ''' between their amounts is not enforced in these properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_PerLitre_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_PerLitre_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_PerLitre_TaxableAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_PerLitre_TaxableAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_PerLitre_TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_PerLitre_TaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SST02_17_PerKG_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSST02_17_PerKG_Amount
            End Get
        End Property
        
    End Class
    
End Class
